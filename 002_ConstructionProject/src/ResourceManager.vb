''' <summary>
''' A dialog for picking resources from a searchable pool and copying them into the active project's
''' resource list. It hosts two child controls: a ResourcePoolControl (the source) on the left and
''' an MSProjectResourcesControl (the target) on the right. The filter widgets and the public
''' properties pass their values straight through to the pool control, and each filter change is
''' followed by a RefreshGrid call. Adding checks for duplicates in the target before copying.
''' Saving writes only through the target control and then closes the dialog with OK; Cancel closes
''' it without saving.
''' </summary>
Public Class ResourceManager
    Private ugcPool As ResourcePoolControl
    Private ugcProject As MSProjectResourcesControl

    ''' <summary>
    ''' These hold the inner grids of the two child controls under WithEvents. That lets the Handles
    ''' clauses below bind their DoubleClick events, so a double-click adds or removes a resource
    ''' just like the matching button.
    ''' </summary>
    Private WithEvents ugcPoolGrid As DataGridView
    Private WithEvents ugcProjectGrid As DataGridView

    Private spAdapter As New dsResourceManagerTableAdapters.SPAdapter

    ''' <summary>
    ''' This is the key column the pool control uses for the resource-kind and resource pools;
    ''' project pools use KeyField_Guid instead.
    ''' </summary>
    Private Const KeyField_Code As String = "Код"
    Private Const KeyField_Guid As String = "Guid"

    ''' <summary>
    ''' This and the next four properties keep no state of their own; they read and write the pool
    ''' control, so it must exist before any of them is used.
    ''' </summary>
    Public Property PoolProjectCode As String
        Get
            Return ugcPool.PoolProjectCode
        End Get
        Set(ByVal value As String)
            ugcPool.PoolProjectCode = value
        End Set
    End Property

    Public Property PoolType As ResourcePoolControl.ResPoolType
        Get
            Return ugcPool.PoolType
        End Get
        Set(ByVal value As ResourcePoolControl.ResPoolType)
            ugcPool.PoolType = value
        End Set
    End Property

    Public Property ProjectCode As String
        Get
            Return ugcPool.ProjectCode
        End Get
        Set(ByVal value As String)
            ugcPool.ProjectCode = value
        End Set
    End Property

    Public Property OnlyMyResources As Boolean
        Get
            Return ugcPool.OnlyMyResources
        End Get
        Set(ByVal value As Boolean)
            ugcPool.OnlyMyResources = value
        End Set
    End Property

    Public Property ResType As Integer
        Get
            Return ugcPool.ResType
        End Get
        Set(ByVal value As Integer)
            ugcPool.ResType = value
        End Set
    End Property

    Public Sub New()
        ' Этот вызов является обязательным для конструктора форм Windows Form Designer.
        InitializeComponent()

        ' The pool control is created here, before any property such as ProjectCode is touched,
        ' because every wrapper property reads or writes it.
        ugcPool = New ResourcePoolControl
        poolPanel.Controls.Add(ugcPool)
        ugcPool.Dock = DockStyle.Fill
        ' Assigning the WithEvents field is what attaches the DoubleClick handler to the pool
        ' grid; assigning it earlier, while the field was still Nothing, would attach nothing.
        ugcPoolGrid = ugcPool.dgv

        ugcProject = New MSProjectResourcesControl
        projectPanel.Controls.Add(ugcProject)
        ugcProject.Dock = DockStyle.Fill
        ugcProjectGrid = ugcProject.dgv

        ' The pool control is told the code of the project currently active in the PPInterop
        ' application.
        ProjectCode = New ProjectProperties(PPInterop.application.ActiveProject).Code
        cbResourceType.ValueMember = "TypeId"
        cbResourceType.DisplayMember = "TypeName"

        ' ValueMember and DisplayMember are set first so the list binds by TypeId and TypeName;
        ' the list itself depends on the current PoolType.
        cbResourceType.DataSource = ResTypeConverter.GetTypesList(PoolType)

        spAdapter.Connection = UltraXLS.CommonMisc.db
    End Sub

    Private Sub btnHideFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideFilter.Click
        filterSplitContainer.Panel1Collapsed = Not filterSplitContainer.Panel1Collapsed
        ' The glyph shows the direction the filter panel will move on the next click: "v" while it
        ' is collapsed.
        btnHideFilter.Text = IIf(filterSplitContainer.Panel1Collapsed, "v", "^")
    End Sub

    Private Sub poolSplitContainer_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles poolSplitContainer.SplitterMoved
        ' This centres the button strip on the splitter. For example, with SplitX 300, a panel
        ' width of 40 and a splitter width of 4, Left = 300 - 20 + 2 = 282.
        buttonsPanel.Left = e.SplitX - buttonsPanel.Width / 2 + poolSplitContainer.SplitterWidth / 2
    End Sub

    Private Sub btnPoolMaximaze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoolMaximaze.Click
        poolSplitContainer.Panel2Collapsed = Not poolSplitContainer.Panel2Collapsed
        ' The filter area follows the pool-only view: it collapses together with the project pane
        ' and reappears with it.
        filterSplitContainer.Panel1Collapsed = poolSplitContainer.Panel2Collapsed
        btnPoolMaximaze.Text = IIf(poolSplitContainer.Panel2Collapsed, "-", "+")
        buttonsPanel.Visible = Not poolSplitContainer.Panel2Collapsed
        btnHideFilter.Visible = Not poolSplitContainer.Panel2Collapsed
        btnHideFilter.Text = IIf(filterSplitContainer.Panel1Collapsed, "v", "^")
    End Sub

    Private Sub btnProjectMaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProjectMaximize.Click
        poolSplitContainer.Panel1Collapsed = Not poolSplitContainer.Panel1Collapsed
        filterSplitContainer.Panel1Collapsed = poolSplitContainer.Panel1Collapsed
        btnProjectMaximize.Text = IIf(poolSplitContainer.Panel1Collapsed, "-", "+")
        buttonsPanel.Visible = Not poolSplitContainer.Panel1Collapsed
        btnHideFilter.Text = IIf(filterSplitContainer.Panel1Collapsed, "v", "^")
    End Sub

    Private Sub ResourceManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ugcPool.tbSearch.Focus()
    End Sub

    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        Save()
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub tsbCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub poolSplitContainer_Resize(sender As Object, e As EventArgs) Handles poolSplitContainer.Resize
        ' This centres the button strip vertically within the split area, offset by the positions
        ' of the main panel and the filter panel.
        buttonsPanel.Top = mainPanel.Top + filterSplitContainer.Panel2.Top + poolSplitContainer.Height / 2 - buttonsPanel.Height / 2
    End Sub

    Private Sub bAddRes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAddRes.Click, ugcPoolGrid.DoubleClick
        ' The result is Nothing when the pool control has no resource to hand back; in that case
        ' nothing happens.
        Dim os As ResourcePoolControl.Resource = ugcPool.ResourcePool_Get()
        If Not os Is Nothing Then
            ' A resource is rejected if either its code or its name already exists in the project
            ' list.
            If ugcProject.ResourceExists(os.Code, os.Name) Then
                MsgBox("Ресурс с таким кодом или наименованиме уже добавлен")
            Else
                ugcProject.AddResource(os.Code, os.Name, os.Type, os.Measure)
            End If
        End If
    End Sub

    Private Sub bDelRes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDelRes.Click, ugcProjectGrid.DoubleClick
        ugcProject.DelResource()
    End Sub

    Private Sub Save()
        ugcProject.Save()
    End Sub

    Private Sub btnSelectProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectProject.Click
        ' The button works as a toggle. With no pool project set, it opens the picker and shows
        ' "x". With a pool project set, it clears the filter back to all projects and shows "...".
        ' The grid is refreshed in both branches.
        If String.IsNullOrEmpty(PoolProjectCode) Then
            Using prf As New ProjectRef
                If prf.ShowDialog = Windows.Forms.DialogResult.OK Then
                    PoolProjectCode = prf.SelectedCode
                    btnSelectProject.Text = "x"
                    tbProject.Text = "[" + PoolProjectCode + "]"
                End If
            End Using
        Else
            btnSelectProject.Text = "..."
            PoolProjectCode = String.Empty
            tbProject.Text = "[Все проекты]"
        End If
        ugcPool.RefreshGrid()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck. Only the PoolType assignment is guarded, so
    ''' the CodeField, type list and refresh steps run for whichever radio button changed.
    ''' </summary>
    Private Sub rbResKindPool_CheckedChanged(sender As Object, e As EventArgs) Handles rbResKindPool.CheckedChanged
        If rbResKindPool.Checked Then PoolType = ResourcePoolControl.ResPoolType.ResKindPool
        ugcPool.CodeField = KeyField_Code
        cbResourceType.DataSource = ResTypeConverter.GetTypesList(PoolType)
        ugcPool.RefreshGrid()
    End Sub

    Private Sub rbResPool_CheckedChanged(sender As Object, e As EventArgs) Handles rbResPool.CheckedChanged
        If rbResPool.Checked Then PoolType = ResourcePoolControl.ResPoolType.ResPool
        ugcPool.CodeField = KeyField_Code
        cbResourceType.DataSource = ResTypeConverter.GetTypesList(PoolType)
        ugcPool.RefreshGrid()
    End Sub

    Private Sub rbProjectPool_CheckedChanged(sender As Object, e As EventArgs) Handles rbProjectPool.CheckedChanged
        If rbProjectPool.Checked Then PoolType = ResourcePoolControl.ResPoolType.Project
        ' Project pools are keyed by KeyField_Guid, while the other two pool kinds use
        ' KeyField_Code.
        ugcPool.CodeField = KeyField_Guid
        cbResourceType.DataSource = ResTypeConverter.GetTypesList(PoolType)
        ugcPool.RefreshGrid()
    End Sub

    Private Sub cbOnlyMyResources_CheckedChanged(sender As Object, e As EventArgs) Handles cbOnlyMyResources.CheckedChanged
        OnlyMyResources = cbOnlyMyResources.Checked
        ugcPool.RefreshGrid()
    End Sub

    Private Sub cbResourceType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbResourceType.SelectedIndexChanged
        ' SelectedValue is an Object holding the bound TypeId, and it is converted to Integer when
        ' assigned to ResType.
        ResType = cbResourceType.SelectedValue
        ugcPool.RefreshGrid()
    End Sub
End Class
