' Holds the designer half of a Windows Forms dialog: its disposal override and the fields for its
' layout panels, toolstrip buttons, labels, combo box, check box, progress bar, context menu and
' many grid columns. Fields declared WithEvents can be wired to handlers through Handles clauses
' in the other half of the partial class, while the plain Private column fields cannot. The three
' public fields at the end hold data rather than controls, and one of them is Shared, so every
' instance of the form uses the same one.
Imports ConstructionProject.Smeta
Imports ConstructionProject.Smeta.ARPSScheme

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base form dispose even when disposing the component container
        ' throws, so the window and child controls are still released.
        Try
            ' The container is disposed only on an explicit Dispose call, not during finalization.
            ' It is skipped when the designer created no container and the field is still Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs last, after the owned components, and releases the form's handle and the
            ' controls it contains.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ToolStrip1 As ToolStrip
    ''' <summary>
    ''' These column fields are Private and not WithEvents, so no Handles clause can bind to them.
    ''' Only code inside this class can reach them.
    ''' </summary>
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
    Friend WithEvents CodeName As WinFrame.WinGrid.GridColumn
    ''' <summary>
    ''' Declared WithEvents, so the grid's events can be handled through Handles clauses elsewhere
    ''' in the partial class.
    ''' </summary>
    Friend WithEvents wgProject As WinFrame.WinGrid.WinGrid
    Friend WithEvents gcFV As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Friend WithEvents gcML As WinFrame.WinGrid.GridColumn
    Friend WithEvents gcSmTaskName As WinFrame.WinGrid.GridColumn
    Friend WithEvents gcItemCost As WinFrame.WinGrid.GridColumn
    Friend WithEvents gcCost As WinFrame.WinGrid.Specialized.GridDoubleColumn

    Friend WithEvents gcCode As WinFrame.WinGrid.GridColumn
    Friend WithEvents gcBudCost As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Friend WithEvents gcMontajCost As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Friend WithEvents gcEquipCost As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Friend WithEvents gcPNRCost As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Friend WithEvents gcOtherCosts As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Friend WithEvents gcSmetaID As WinFrame.WinGrid.GridColumn
    Friend WithEvents gcUASTS_ID As WinFrame.WinGrid.GridColumn
    Friend WithEvents gcUASTS_ParentRazdelID As WinFrame.WinGrid.GridColumn
    Friend WithEvents gcUASTS_TASK_ID As WinFrame.WinGrid.GridColumn
    Friend WithEvents tbOK As ToolStripButton
    Friend WithEvents gcUASTS_TIP As WinFrame.WinGrid.GridColumn
    Friend WithEvents gcUASTS_Type As WinFrame.WinGrid.GridColumn
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents lbCostTotal As Label
    Friend WithEvents lbCostTotalValue As Label
    Friend WithEvents lbEquipCostTotal As Label
    Friend WithEvents lbEquipCostTotalValue As Label
    Friend WithEvents tsbLoadAll As ToolStripButton
    Friend WithEvents lbSubcon As Label
    Friend WithEvents cbSubconValue As ComboBox
    Friend WithEvents lbHelpInfo As Label
    Friend WithEvents cbUseAsDefaultSCon As CheckBox
    Friend WithEvents Undo As ToolStripButton
    Friend WithEvents Exitform As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents tsbHideRolledUp As ToolStripButton
    Friend WithEvents SmetaType As ToolStripButton
    Friend WithEvents tsbFavoriteRes As ToolStripButton
    Friend WithEvents tsbUpadatePj As ToolStripButton
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents CtxMenuPjTasks As ContextMenuStrip
    Friend WithEvents DeleteTaskToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddNewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BelowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddSummaryToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Shared, so one dataset reference serves all instances of the form. Assigning it from one
    ''' instance replaces what every other instance sees, and it stays Nothing until some code
    ''' assigns it.
    ''' </summary>
    Public Shared RollUpTasksDS As UASTSdsRollUp
    ''' <summary>
    ''' Keyed by Guid. Setting an existing key through the indexer overwrites its saver, while Add
    ''' with a duplicate key throws ArgumentException. The dictionary is Nothing until some code
    ''' creates it.
    ''' </summary>
    Public Savers As Generic.Dictionary(Of Guid, ARPStoMSPsaver)
    ''' <summary>
    ''' An instance field that stays Nothing until assigned, so code reading it must run after it is
    ''' set.
    ''' </summary>
    Public ProjectLT As Smeta.ProjectLookups
End Class
