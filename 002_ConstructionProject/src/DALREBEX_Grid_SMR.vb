' Displays a grid of the tasks belonging to a given project task. The constructor keeps that task
' and its parent project only when the task passes the IsInside_SMR check, and only then builds
' the controls. Load publishes the project as DALREBEX_Main.CurPj and fills the grid through
' TskListload. It then sizes the window and splitters from the visible columns and the screen DPI.
' Shown runs afterwards and, if SubConNotAssignedTaskExist is set, offers to assign a
' subcontractor to the unassigned tasks.
Imports WinFrame.WinGrid
Imports WinFrame.WinGrid.Specialized
Imports WinFrame.WinGrid.Util
Imports Microsoft.Office.Interop

Partial Public Class DALREBEX_Grid_SMR 'ПМГ Панельная Таблица СМР
    Inherits System.Windows.Forms.Form

    Private WithEvents SplitContainer1 As SplitContainer
    Private WithEvents ActsIN As Specialized.GridButtonColumn
    Private WithEvents ActsOUT As Specialized.GridButtonColumn

    Public Property inTask As MSProject.Task
    Public Property pj As MSProject.Project

    Public WorkScaler As String = DALREBEX_Constants.WorkScaler
    Public WorkUnits As String = DALREBEX_Constants.WorkUnitsHours
    Public IsPasted As Boolean = True
    Public PasteItemNumber As Integer = 0
    Public Property SubConNotAssignedTaskExist As Boolean = False

    Public Sub New(task_ As MSProject.Task)
        ' Either early exit skips InitializeComponent and leaves inTask and pj empty, yet Load
        ' reads both, so callers must pass a task that passes the check.
        If task_ Is Nothing Then Exit Sub 'just skip - crazy VSTO/COM-Dll error "Failed to create component 'ConstructionProject.ProjectPart'"

        If Not DALREBEX_Grid_SMR_LoadRefresh.IsInside_SMR(task_) Then
            Exit Sub ' проверка =
        End If

        '=== transfering Task to Scope1 form
        inTask = task_
        pj = task_.Parent
        InitializeComponent()
    End Sub

    Private Sub TaskBuildInfo1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor

        AutoSize = False
        Me.AutoScaleMode = AutoScaleMode.Dpi

        SplitContainer1.AutoScaleMode = AutoScaleMode.Inherit
        SplitContainer2.AutoScaleMode = AutoScaleMode.Inherit

        DALREBEX_Main.CurPj = pj

        'form size set
        Dim scr As Screen = Screen.PrimaryScreen
        Dim scrSize As Rectangle = scr.WorkingArea
        MaximumSize = New System.Drawing.Size(scrSize.Width - 40, scrSize.Height - 100)
        ' Minimum width scales with screen height and DPI: a working-area height of 1040 at 96 dpi
        ' gives 940 × 96 / 192 = 470 pixels.
        MinimumSize = New System.Drawing.Size((scrSize.Height - 100) * Me.CurrentAutoScaleDimensions.Width / 192, 300)

        Me.Text = inTask.Name

        'TASK LIST load
        DALREBEX_Grid_SMR_LoadRefresh.TskListload(inTask, Me)

        'window width adjusting by columns width
        Dim windowW As Integer
        For Each col As WinFrame.WinGrid.GridColumn In SGrid_SMR.Columns
            If col.Visible Then
                windowW = windowW + col.Bounds.Width
            End If
        Next col

        ' The sum of the visible column widths plus a margin decides the width: columns totalling
        ' 800 with a 1880 maximum give 800 + 70 < 1880, so the width becomes 920.
        If windowW + 70 > MaximumSize.Width Then
            Me.Width = MaximumSize.Width
        Else
            Me.Width = windowW + 120
        End If

        Me.Height = (scrSize.Height - 100) / 2


        ' Leaves Panel2 its minimum size plus the splitter bar, scaled from 96 dpi design units to
        ' the current DPI.
        SplitContainer1.SplitterDistance = SplitContainer1.Height - (SplitContainer1.SplitterWidth + SplitContainer1.Panel2MinSize) * Me.CurrentAutoScaleDimensions.Height / 96
        SplitContainer2.SplitterDistance = SplitContainer2.Width - (SplitContainer2.SplitterWidth + SplitContainer2.Panel2MinSize) * Me.CurrentAutoScaleDimensions.Height / 96


        CancelButton = Button1_Cancel
        Me.CenterToScreen()

        '======= Form help Adding
        HelProvider_SMR.HelpNamespace = DALREBEX_Main.HelpPathStr

        ' Only the date that anchors scheduling is editable: Start for forward-scheduled projects,
        ' Finish otherwise.
        If pj.ScheduleFromStart Then
            Start.AllowEditing = True
            Finish.AllowEditing = False
        Else
            Start.AllowEditing = False
            Finish.AllowEditing = True
        End If

        '======= pREPARE UI FOR REPORTS
        Dim names As List(Of String) = TpImportExport.GetSchemeNameList()

        ' With no report schemes, the combo shows a dimmed placeholder instead of an empty list.
        If names.Count <> 0 Then
            ComboBox1_Reports.DataSource = names
            ComboBox1_Reports.ForeColor = SystemColors.WindowText
        Else
            ComboBox1_Reports.Text = DALREBEX_Constants.NoReportFound
            ComboBox1_Reports.ForeColor = Color.DimGray
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TaskBuildInfo1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Runs on Shown so the question appears over the grid that is already visible and filled.
        If SubConNotAssignedTaskExist Then
            Dim res = MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_Shown, inTask.Name, vbNewLine), vbYesNo, My.Resources.DALREBEXLoc_messages.SMR_Shown_title)
            If res = vbYes Then
                SetSubconForNoneAssignedTasks()
            End If
        End If

    End Sub
End Class 'ПМГ Панельная Таблица СМР
