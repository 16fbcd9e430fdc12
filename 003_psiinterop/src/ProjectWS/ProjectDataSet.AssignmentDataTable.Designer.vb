Namespace ProjectWS
Partial Public Class ProjectDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AssignmentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPROJ_UID As Global.System.Data.DataColumn
        
        Private columnTASK_UID As Global.System.Data.DataColumn
        
        Private columnASSN_UID As Global.System.Data.DataColumn
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnASSN_PARENT_UID As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_START As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_FINISH As Global.System.Data.DataColumn
        
        Private columnASSN_WORK_CONTOUR As Global.System.Data.DataColumn
        
        Private columnASSN_DELAY As Global.System.Data.DataColumn
        
        Private columnASSN_LEVELING_DELAY As Global.System.Data.DataColumn
        
        Private columnASSN_COST_RATE_TABLE As Global.System.Data.DataColumn
        
        Private columnASSN_UNITS As Global.System.Data.DataColumn
        
        Private columnASSN_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_REG_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_OVT_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_REM_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_OVT_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_REM_OVT_WORK As Global.System.Data.DataColumn
        
        Private columnASSN_START_DATE As Global.System.Data.DataColumn
        
        Private columnASSN_FINISH_DATE As Global.System.Data.DataColumn
        
        Private columnAB_WORK As Global.System.Data.DataColumn
        
        Private columnAB_START As Global.System.Data.DataColumn
        
        Private columnAB_FINISH As Global.System.Data.DataColumn
        
        Private columnAB_COST_PER_USE As Global.System.Data.DataColumn
        
        Private columnAB_COST As Global.System.Data.DataColumn
        
        Private columnASSN_RESUME_DATE As Global.System.Data.DataColumn
        
        Private columnASSN_STOP_DATE As Global.System.Data.DataColumn
        
        Private columnASSN_ENTSUMPROJID As Global.System.Data.DataColumn
        
        Private columnASSN_COST As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_COST As Global.System.Data.DataColumn
        
        Private columnASSN_ACT_OVT_COST As Global.System.Data.DataColumn
        
        Private columnASSN_REM_COST As Global.System.Data.DataColumn
        
        Private columnASSN_REM_OVT_COST As Global.System.Data.DataColumn
        
        Private columnASSN_OVT_COST As Global.System.Data.DataColumn
        
        Private columnTASK_NAME As Global.System.Data.DataColumn
        
        Private columnRES_NAME As Global.System.Data.DataColumn
        
        Private columnASSN_PCT_WORK_COMPLETE As Global.System.Data.DataColumn
        
        Private columnASSN_ACWP As Global.System.Data.DataColumn
        
        Private columnASSN_BCWP As Global.System.Data.DataColumn
        
        Private columnASSN_BCWS As Global.System.Data.DataColumn
        
        Private columnASSN_BOOKING_TYPE As Global.System.Data.DataColumn
        
        Private columnASSN_DEMAND_REQ As Global.System.Data.DataColumn
        
        Private columnASSN_MATERIAL_RATE_FMT As Global.System.Data.DataColumn
        
        Private columnASSN_DELAY_FMT As Global.System.Data.DataColumn
        
        Private columnASSN_START_VAR As Global.System.Data.DataColumn
        
        Private columnASSN_FINISH_VAR As Global.System.Data.DataColumn
        
        Private columnASSN_HAS_LINKED_FIELDS As Global.System.Data.DataColumn
        
        Private columnWASSN_LOCKDOWN_BY_MANAGER As Global.System.Data.DataColumn
        
        Private columnASSN_IS_CONFIRMED As Global.System.Data.DataColumn
        
        Private columnASSN_IS_PUBLISHED As Global.System.Data.DataColumn
        
        Private columnASSN_IS_OVERALLOCATED As Global.System.Data.DataColumn
        
        Private columnASSN_RES_TYPE As Global.System.Data.DataColumn
        
        Private columnASSN_RESPONSE_PENDING As Global.System.Data.DataColumn
        
        Private columnASSN_UPDATE_NEEDED As Global.System.Data.DataColumn
        
        Private columnRES_UID_OWNER As Global.System.Data.DataColumn
        
        Private columnASSN_BUDGET_COST As Global.System.Data.DataColumn
        
        Private columnASSN_BUDGET_WORK As Global.System.Data.DataColumn
        
        Private columnPROJ_NAME As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_DIGITS As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_POSITION As Global.System.Data.DataColumn
        
        Private columnPROJ_OPT_CURRENCY_SYMBOL As Global.System.Data.DataColumn
        
        Private columnASSN_COST_VAR As Global.System.Data.DataColumn
        
        Private columnASSN_CV As Global.System.Data.DataColumn
        
        Private columnASSN_HYPERLINK_FRIENDLY_NAME As Global.System.Data.DataColumn
        
        Private columnASSN_HYPERLINK_ADDRESS As Global.System.Data.DataColumn
        
        Private columnAssignmentHyperlinkHref As Global.System.Data.DataColumn
        
        Private columnASSN_NOTES As Global.System.Data.DataColumn
        
        Private columnASSN_SV As Global.System.Data.DataColumn
        
        Private columnASSN_VAC As Global.System.Data.DataColumn
        
        Private columnASSN_WORK_VAR As Global.System.Data.DataColumn
        
        Private columnRES_MATERIAL_LABEL As Global.System.Data.DataColumn
        
        Private columnRES_BOOKING_TYPE As Global.System.Data.DataColumn
        
        Private columnRES_TYPE As Global.System.Data.DataColumn
        
        Private columnRES_GROUP As Global.System.Data.DataColumn
        
        Private columnResourceIsGeneric As Global.System.Data.DataColumn
        
        Private columnMOD_DATE As Global.System.Data.DataColumn
        
        Private columnCREATED_DATE As Global.System.Data.DataColumn
        
        Public Event AssignmentRowChanged As AssignmentRowChangeEventHandler
        
        Public Event AssignmentRowDeleting As AssignmentRowChangeEventHandler
        
        Public Event AssignmentRowDeleted As AssignmentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAssignmentRow(ByVal row As AssignmentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAssignmentRow( _
                    ByVal PROJ_UID As System.Guid,  _
                    ByVal TASK_UID As System.Guid,  _
                    ByVal ASSN_UID As System.Guid,  _
                    ByVal RES_UID As System.Guid,  _
                    ByVal ASSN_PARENT_UID As System.Guid,  _
                    ByVal ASSN_ACT_START As Date,  _
                    ByVal ASSN_ACT_FINISH As Date,  _
                    ByVal ASSN_WORK_CONTOUR As Integer,  _
                    ByVal ASSN_DELAY As Integer,  _
                    ByVal ASSN_LEVELING_DELAY As Integer,  _
                    ByVal ASSN_COST_RATE_TABLE As Integer,  _
                    ByVal ASSN_UNITS As Double,  _
                    ByVal ASSN_WORK As Double,  _
                    ByVal ASSN_ACT_WORK As Double,  _
                    ByVal ASSN_REG_WORK As Double,  _
                    ByVal ASSN_OVT_WORK As Double,  _
                    ByVal ASSN_REM_WORK As Double,  _
                    ByVal ASSN_ACT_OVT_WORK As Double,  _
                    ByVal ASSN_REM_OVT_WORK As Double,  _
                    ByVal ASSN_START_DATE As Date,  _
                    ByVal ASSN_FINISH_DATE As Date,  _
                    ByVal AB_WORK As Double,  _
                    ByVal AB_START As Date,  _
                    ByVal AB_FINISH As Date,  _
                    ByVal AB_COST_PER_USE As Double,  _
                    ByVal AB_COST As Double,  _
                    ByVal ASSN_RESUME_DATE As Date,  _
                    ByVal ASSN_STOP_DATE As Date,  _
                    ByVal ASSN_ENTSUMPROJID As Integer,  _
                    ByVal ASSN_COST As Double,  _
                    ByVal ASSN_ACT_COST As Double,  _
                    ByVal ASSN_ACT_OVT_COST As Double,  _
                    ByVal ASSN_REM_COST As Double,  _
                    ByVal ASSN_REM_OVT_COST As Double,  _
                    ByVal ASSN_OVT_COST As Double,  _
                    ByVal TASK_NAME As String,  _
                    ByVal RES_NAME As String,  _
                    ByVal ASSN_PCT_WORK_COMPLETE As Integer,  _
                    ByVal ASSN_ACWP As Double,  _
                    ByVal ASSN_BCWP As Double,  _
                    ByVal ASSN_BCWS As Double,  _
                    ByVal ASSN_BOOKING_TYPE As Short,  _
                    ByVal ASSN_DEMAND_REQ As Byte,  _
                    ByVal ASSN_MATERIAL_RATE_FMT As Short,  _
                    ByVal ASSN_DELAY_FMT As Short,  _
                    ByVal ASSN_START_VAR As Integer,  _
                    ByVal ASSN_FINISH_VAR As Integer,  _
                    ByVal ASSN_HAS_LINKED_FIELDS As Boolean,  _
                    ByVal WASSN_LOCKDOWN_BY_MANAGER As Boolean,  _
                    ByVal ASSN_IS_CONFIRMED As Boolean,  _
                    ByVal ASSN_IS_PUBLISHED As Boolean,  _
                    ByVal ASSN_IS_OVERALLOCATED As Boolean,  _
                    ByVal ASSN_RES_TYPE As Boolean,  _
                    ByVal ASSN_RESPONSE_PENDING As Boolean,  _
                    ByVal ASSN_UPDATE_NEEDED As Boolean,  _
                    ByVal RES_UID_OWNER As System.Guid,  _
                    ByVal ASSN_BUDGET_COST As Double,  _
                    ByVal ASSN_BUDGET_WORK As Double,  _
                    ByVal PROJ_NAME As String,  _
                    ByVal PROJ_OPT_CURRENCY_DIGITS As Integer,  _
                    ByVal PROJ_OPT_CURRENCY_POSITION As Integer,  _
                    ByVal PROJ_OPT_CURRENCY_SYMBOL As String,  _
                    ByVal ASSN_COST_VAR As Double,  _
                    ByVal ASSN_CV As Double,  _
                    ByVal ASSN_HYPERLINK_FRIENDLY_NAME As String,  _
                    ByVal ASSN_HYPERLINK_ADDRESS As String,  _
                    ByVal AssignmentHyperlinkHref As String,  _
                    ByVal ASSN_NOTES As String,  _
                    ByVal ASSN_SV As Double,  _
                    ByVal ASSN_VAC As Double,  _
                    ByVal ASSN_WORK_VAR As Double,  _
                    ByVal RES_MATERIAL_LABEL As String,  _
                    ByVal RES_BOOKING_TYPE As Integer,  _
                    ByVal RES_TYPE As Integer,  _
                    ByVal RES_GROUP As String,  _
                    ByVal ResourceIsGeneric As Boolean,  _
                    ByVal MOD_DATE As Date,  _
                    ByVal CREATED_DATE As Date) As AssignmentRow
            Dim rowAssignmentRow As AssignmentRow = CType(Me.NewRow,AssignmentRow)
            Dim columnValuesArray() As Object = New Object() {PROJ_UID, TASK_UID, ASSN_UID, RES_UID, ASSN_PARENT_UID, ASSN_ACT_START, ASSN_ACT_FINISH, ASSN_WORK_CONTOUR, ASSN_DELAY, ASSN_LEVELING_DELAY, ASSN_COST_RATE_TABLE, ASSN_UNITS, ASSN_WORK, ASSN_ACT_WORK, ASSN_REG_WORK, ASSN_OVT_WORK, ASSN_REM_WORK, ASSN_ACT_OVT_WORK, ASSN_REM_OVT_WORK, ASSN_START_DATE, ASSN_FINISH_DATE, AB_WORK, AB_START, AB_FINISH, AB_COST_PER_USE, AB_COST, ASSN_RESUME_DATE, ASSN_STOP_DATE, ASSN_ENTSUMPROJID, ASSN_COST, ASSN_ACT_COST, ASSN_ACT_OVT_COST, ASSN_REM_COST, ASSN_REM_OVT_COST, ASSN_OVT_COST, TASK_NAME, RES_NAME, ASSN_PCT_WORK_COMPLETE, ASSN_ACWP, ASSN_BCWP, ASSN_BCWS, ASSN_BOOKING_TYPE, ASSN_DEMAND_REQ, ASSN_MATERIAL_RATE_FMT, ASSN_DELAY_FMT, ASSN_START_VAR, ASSN_FINISH_VAR, ASSN_HAS_LINKED_FIELDS, WASSN_LOCKDOWN_BY_MANAGER, ASSN_IS_CONFIRMED, ASSN_IS_PUBLISHED, ASSN_IS_OVERALLOCATED, ASSN_RES_TYPE, ASSN_RESPONSE_PENDING, ASSN_UPDATE_NEEDED, RES_UID_OWNER, ASSN_BUDGET_COST, ASSN_BUDGET_WORK, PROJ_NAME, PROJ_OPT_CURRENCY_DIGITS, PROJ_OPT_CURRENCY_POSITION, PROJ_OPT_CURRENCY_SYMBOL, ASSN_COST_VAR, ASSN_CV, ASSN_HYPERLINK_FRIENDLY_NAME, ASSN_HYPERLINK_ADDRESS, AssignmentHyperlinkHref, ASSN_NOTES, ASSN_SV, ASSN_VAC, ASSN_WORK_VAR, RES_MATERIAL_LABEL, RES_BOOKING_TYPE, RES_TYPE, RES_GROUP, ResourceIsGeneric, MOD_DATE, CREATED_DATE}
            rowAssignmentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAssignmentRow)
            Return rowAssignmentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByASSN_UIDPROJ_UID(ByVal ASSN_UID As System.Guid, ByVal PROJ_UID As System.Guid) As AssignmentRow
            Return CType(Me.Rows.Find(New Object() {ASSN_UID, PROJ_UID}),AssignmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AssignmentDataTable = CType(MyBase.Clone,AssignmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AssignmentDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
            Me.columnTASK_UID = MyBase.Columns("TASK_UID")
            Me.columnASSN_UID = MyBase.Columns("ASSN_UID")
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnASSN_PARENT_UID = MyBase.Columns("ASSN_PARENT_UID")
            Me.columnASSN_ACT_START = MyBase.Columns("ASSN_ACT_START")
            Me.columnASSN_ACT_FINISH = MyBase.Columns("ASSN_ACT_FINISH")
            Me.columnASSN_WORK_CONTOUR = MyBase.Columns("ASSN_WORK_CONTOUR")
            Me.columnASSN_DELAY = MyBase.Columns("ASSN_DELAY")
            Me.columnASSN_LEVELING_DELAY = MyBase.Columns("ASSN_LEVELING_DELAY")
            Me.columnASSN_COST_RATE_TABLE = MyBase.Columns("ASSN_COST_RATE_TABLE")
            Me.columnASSN_UNITS = MyBase.Columns("ASSN_UNITS")
            Me.columnASSN_WORK = MyBase.Columns("ASSN_WORK")
            Me.columnASSN_ACT_WORK = MyBase.Columns("ASSN_ACT_WORK")
            Me.columnASSN_REG_WORK = MyBase.Columns("ASSN_REG_WORK")
            Me.columnASSN_OVT_WORK = MyBase.Columns("ASSN_OVT_WORK")
            Me.columnASSN_REM_WORK = MyBase.Columns("ASSN_REM_WORK")
            Me.columnASSN_ACT_OVT_WORK = MyBase.Columns("ASSN_ACT_OVT_WORK")
            Me.columnASSN_REM_OVT_WORK = MyBase.Columns("ASSN_REM_OVT_WORK")
            Me.columnASSN_START_DATE = MyBase.Columns("ASSN_START_DATE")
            Me.columnASSN_FINISH_DATE = MyBase.Columns("ASSN_FINISH_DATE")
            Me.columnAB_WORK = MyBase.Columns("AB_WORK")
            Me.columnAB_START = MyBase.Columns("AB_START")
            Me.columnAB_FINISH = MyBase.Columns("AB_FINISH")
            Me.columnAB_COST_PER_USE = MyBase.Columns("AB_COST_PER_USE")
            Me.columnAB_COST = MyBase.Columns("AB_COST")
            Me.columnASSN_RESUME_DATE = MyBase.Columns("ASSN_RESUME_DATE")
            Me.columnASSN_STOP_DATE = MyBase.Columns("ASSN_STOP_DATE")
            Me.columnASSN_ENTSUMPROJID = MyBase.Columns("ASSN_ENTSUMPROJID")
            Me.columnASSN_COST = MyBase.Columns("ASSN_COST")
            Me.columnASSN_ACT_COST = MyBase.Columns("ASSN_ACT_COST")
            Me.columnASSN_ACT_OVT_COST = MyBase.Columns("ASSN_ACT_OVT_COST")
            Me.columnASSN_REM_COST = MyBase.Columns("ASSN_REM_COST")
            Me.columnASSN_REM_OVT_COST = MyBase.Columns("ASSN_REM_OVT_COST")
            Me.columnASSN_OVT_COST = MyBase.Columns("ASSN_OVT_COST")
            Me.columnTASK_NAME = MyBase.Columns("TASK_NAME")
            Me.columnRES_NAME = MyBase.Columns("RES_NAME")
            Me.columnASSN_PCT_WORK_COMPLETE = MyBase.Columns("ASSN_PCT_WORK_COMPLETE")
            Me.columnASSN_ACWP = MyBase.Columns("ASSN_ACWP")
            Me.columnASSN_BCWP = MyBase.Columns("ASSN_BCWP")
            Me.columnASSN_BCWS = MyBase.Columns("ASSN_BCWS")
            Me.columnASSN_BOOKING_TYPE = MyBase.Columns("ASSN_BOOKING_TYPE")
            Me.columnASSN_DEMAND_REQ = MyBase.Columns("ASSN_DEMAND_REQ")
            Me.columnASSN_MATERIAL_RATE_FMT = MyBase.Columns("ASSN_MATERIAL_RATE_FMT")
            Me.columnASSN_DELAY_FMT = MyBase.Columns("ASSN_DELAY_FMT")
            Me.columnASSN_START_VAR = MyBase.Columns("ASSN_START_VAR")
            Me.columnASSN_FINISH_VAR = MyBase.Columns("ASSN_FINISH_VAR")
            Me.columnASSN_HAS_LINKED_FIELDS = MyBase.Columns("ASSN_HAS_LINKED_FIELDS")
            Me.columnWASSN_LOCKDOWN_BY_MANAGER = MyBase.Columns("WASSN_LOCKDOWN_BY_MANAGER")
            Me.columnASSN_IS_CONFIRMED = MyBase.Columns("ASSN_IS_CONFIRMED")
            Me.columnASSN_IS_PUBLISHED = MyBase.Columns("ASSN_IS_PUBLISHED")
            Me.columnASSN_IS_OVERALLOCATED = MyBase.Columns("ASSN_IS_OVERALLOCATED")
            Me.columnASSN_RES_TYPE = MyBase.Columns("ASSN_RES_TYPE")
            Me.columnASSN_RESPONSE_PENDING = MyBase.Columns("ASSN_RESPONSE_PENDING")
            Me.columnASSN_UPDATE_NEEDED = MyBase.Columns("ASSN_UPDATE_NEEDED")
            Me.columnRES_UID_OWNER = MyBase.Columns("RES_UID_OWNER")
            Me.columnASSN_BUDGET_COST = MyBase.Columns("ASSN_BUDGET_COST")
            Me.columnASSN_BUDGET_WORK = MyBase.Columns("ASSN_BUDGET_WORK")
            Me.columnPROJ_NAME = MyBase.Columns("PROJ_NAME")
            Me.columnPROJ_OPT_CURRENCY_DIGITS = MyBase.Columns("PROJ_OPT_CURRENCY_DIGITS")
            Me.columnPROJ_OPT_CURRENCY_POSITION = MyBase.Columns("PROJ_OPT_CURRENCY_POSITION")
            Me.columnPROJ_OPT_CURRENCY_SYMBOL = MyBase.Columns("PROJ_OPT_CURRENCY_SYMBOL")
            Me.columnASSN_COST_VAR = MyBase.Columns("ASSN_COST_VAR")
            Me.columnASSN_CV = MyBase.Columns("ASSN_CV")
            Me.columnASSN_HYPERLINK_FRIENDLY_NAME = MyBase.Columns("ASSN_HYPERLINK_FRIENDLY_NAME")
            Me.columnASSN_HYPERLINK_ADDRESS = MyBase.Columns("ASSN_HYPERLINK_ADDRESS")
            Me.columnAssignmentHyperlinkHref = MyBase.Columns("AssignmentHyperlinkHref")
            Me.columnASSN_NOTES = MyBase.Columns("ASSN_NOTES")
            Me.columnASSN_SV = MyBase.Columns("ASSN_SV")
            Me.columnASSN_VAC = MyBase.Columns("ASSN_VAC")
            Me.columnASSN_WORK_VAR = MyBase.Columns("ASSN_WORK_VAR")
            Me.columnRES_MATERIAL_LABEL = MyBase.Columns("RES_MATERIAL_LABEL")
            Me.columnRES_BOOKING_TYPE = MyBase.Columns("RES_BOOKING_TYPE")
            Me.columnRES_TYPE = MyBase.Columns("RES_TYPE")
            Me.columnRES_GROUP = MyBase.Columns("RES_GROUP")
            Me.columnResourceIsGeneric = MyBase.Columns("ResourceIsGeneric")
            Me.columnMOD_DATE = MyBase.Columns("MOD_DATE")
            Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
        End Sub
        
    End Class
    
End Class
End Namespace
