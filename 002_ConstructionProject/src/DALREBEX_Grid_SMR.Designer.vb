Imports System.Data.SqlClient
Imports System.Xml.Serialization

Imports Microsoft.Office.Interop
Imports MSProject = Microsoft.Office.Interop.MSProject

Imports ConstructionProject.Common.App
Imports ConstructionProject.PServer
Imports ConstructionProject.Admin

Imports unvell.ReoGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

#Region "Grid Columns"

    Private TaskName As WinFrame.WinGrid.GridColumn
    Private Main As WinFrame.WinGrid.Specialized.GridBooleanColumn
    Private Progress As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Private Subcontractor As WinFrame.WinGrid.GridColumn
    Private FValue As WinFrame.WinGrid.GridColumn
    Private Measure As WinFrame.WinGrid.GridColumn
    Private Duration As WinFrame.WinGrid.GridColumn
    Private Performance As WinFrame.WinGrid.GridColumn
    Private Start As WinFrame.WinGrid.Specialized.GridDateTimeColumn
    Private Finish As WinFrame.WinGrid.Specialized.GridDateTimeColumn
    Private ItemCostIN As WinFrame.WinGrid.GridColumn
    Private ItemCostOUT As WinFrame.WinGrid.GridColumn
    Private CostIN As WinFrame.WinGrid.GridColumn
    Private CostOUT As WinFrame.WinGrid.GridColumn
    Private MarginAdd As WinFrame.WinGrid.GridColumn
    Private FactFValue As WinFrame.WinGrid.GridColumn
    Private FactCostIN As WinFrame.WinGrid.GridColumn
    Private FactCostOUT As WinFrame.WinGrid.GridColumn
    Private ContractsIN As WinFrame.WinGrid.GridColumn
    Private ContractsOUT As WinFrame.WinGrid.GridColumn
    Private TaskID As WinFrame.WinGrid.GridColumn
    Private AssgID As WinFrame.WinGrid.GridColumn

#End Region

    Friend WithEvents SGrid_SMR As WinFrame.WinGrid.WinGrid
    Friend WithEvents Button1_Cancel As System.Windows.Forms.Button
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button2_Undo As System.Windows.Forms.Button
    Friend WithEvents ToolTip1_Undo As System.Windows.Forms.ToolTip
    Friend WithEvents Procure As WinFrame.WinGrid.Specialized.GridButtonColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Button3_Print As System.Windows.Forms.Button
    Friend WithEvents Button2_PageSetup As System.Windows.Forms.Button
    Friend WithEvents TSMI3_AddResource As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI31_FromProcurements As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI33_FromEntPool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI4_DeleteResource As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI32_FromResList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI1_ChngMeasure As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI2_ChngSupplier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelProvider_SMR As System.Windows.Forms.HelpProvider
    Friend WithEvents TSMI5_EqualVA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI6_Scale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI7_SetComplexTask As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox1_Reports As ComboBox
    Friend WithEvents GroupBox1_VSReports As GroupBox
    Friend WithEvents Button1_ShowReport As Button
    Friend WithEvents ItemCostINdetailed As WinFrame.WinGrid.Specialized.GridCheckBoxColumn
    Friend WithEvents ItemCostOUTdetailed As WinFrame.WinGrid.Specialized.GridCheckBoxColumn
    Friend WithEvents CheckBox2_ShowActs As CheckBox
    Friend WithEvents CheckBox1_ShowCode As CheckBox
    Friend WithEvents CodeName As WinFrame.WinGrid.GridColumn
    Friend WithEvents AddNewCONtaskToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BeforeSelectedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AfterSlectedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddSummaryToolStripMenuItem As ToolStripMenuItem

    Private PjCalcMode As Integer

End Class
