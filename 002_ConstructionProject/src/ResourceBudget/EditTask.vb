' Implements a Windows Forms dialog that edits the resource budget of one Microsoft Project task
' as a tree. Top-level nodes are the task's resource assignments. Below them are the norms, teams
' and derived works that a NormCalculator expands from each assignment. The constructor switches
' to the subproject copy of the task when needed, and readTask then recalculates the task, loads
' assignments, teams and local norms into three in-memory lists, and builds the tree. Selecting a
' node shows an editing panel, and storeSelectedNode copies panel values back into the node's data
' before the selection moves. OK, Apply and task navigation all call storeSelectedNode first and
' then applyChanges, which writes the lists back to the project.
Imports Microsoft.Office.Interop

Namespace ResourceBudget
Friend Class EditTask
    ''' <summary>
    ''' Display labels of the three calculation modes; applyChanges maps them to the stored integers
    ''' 1, 2 and 0, and readTask maps the stored mode back to one of them.
    ''' </summary>
    Const mode_Productivity As String = "Производительность"
    Const mode_Duration As String = "Длительность"
    Const mode_AsMSProject As String = "Как в MS Project"
    ''' <summary>
    ''' Pool of complex resources and teams; looked up by name for resources and teams and passed to
    ''' both calculators.
    ''' </summary>
    Private normStore As NormPool
    ''' <summary>
    ''' Project whose resources receive assignments; the constructor switches it to the opened
    ''' subproject when the task lives there.
    ''' </summary>
    Private proj As MSProject.Project
    Private task As MSProject.Task
    Private taskInSubproj As Boolean = False     'the selected task is in a subproject
    ''' <summary>
    ''' Reporting period built from the master project; applyChanges writes actual work for it when
    ''' it is set, and the panels collect period figures over it.
    ''' </summary>
    Private period As TotalPeriod
    Private logger As CalcLogger
    ''' <summary>
    ''' Snapshots taken in readTask; applyChanges compares the edited lists against them to find
    ''' deleted assignments, norms and teams.
    ''' </summary>
    Private initialAssns As List(Of CRAssignment)
    Private initialTeams As List(Of TeamAssignment)
    Private initialNorms As LocalNormReaders
    ''' <summary>
    ''' Top-level node whose resource code matches the calculator's team parent code; teams hang
    ''' below it, and Nothing means the task has no team parent.
    ''' </summary>
    Private teamParentNode As TreeNode = Nothing    'parent node of team members
    ''' <summary>
    ''' Rebuilt in each readTask from the task's local norms; it expands assignment work into child
    ''' nodes and gives team productivity.
    ''' </summary>
    Private nc As NormCalculator

    ''' <summary>
    ''' Editable working copies shown in the tree; node tags point at these same objects, so editing
    ''' a tag changes the list entry directly.
    ''' </summary>
    Private assnList As List(Of AssnData)
    Private normList As List(Of NormData)
    Private teamList As List(Of TeamData)

#Region "Private classes"
    ''' <summary>
    ''' Common contract of node tags; GetName gives the key that applyBtn_Click saves and
    ''' selectNodeBySource matches to restore the selection after a reload.
    ''' </summary>
    Private Interface TreeItemData
        Function GetName() As Object
    End Interface
    ''' <summary>
    ''' Tag of a top-level node: one resource assignment, its work as shown in the dialog (written
    ''' to the project times 60), and the project assignment, which is Nothing for one added in this
    ''' dialog.
    ''' </summary>
    Private Class AssnData : Implements TreeItemData
        Public Resource As ResProperties
        Public Work As Decimal
        Public Assignment As MSProject.Assignment
        ''' <summary>
        ''' Starts as an empty norm, so it is never Nothing on construction; an empty NormCode tells
        ''' applyChanges not to write a local norm for this assignment.
        ''' </summary>
        Public LocalNorm As NormData = New NormData("", "", False, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        Public Sub New(ByVal pResource As ResProperties, ByVal pWork As Decimal, ByVal pAssnt As MSProject.Assignment)
            Resource = pResource : Work = pWork : Assignment = pAssnt
        End Sub
        Public Overloads Function GetName() As Object Implements TreeItemData.GetName
            Return Resource.Name
        End Function
    End Class
    ''' <summary>
    ''' Editable copy of one local norm; Utilization and Correction are fractions shown in the
    ''' panels times 100, and LocalNorm keeps the source reader whose UniqueID locates the project
    ''' assignment.
    ''' </summary>
    Private Class NormData : Implements TreeItemData
        Public ResourceName As String
        Public ResKind As String
        Public ActualMode As Boolean
        Public ActualWork As Decimal
        Public FixedExpense As Decimal
        Public Productivity As Decimal
        Public Rate As Decimal
        Public Quantity As Decimal
        Public Utilization As Decimal
        Public Correction As Decimal
        Public NormCode As String
        Public LocalNorm As LocalNormReader

        Public Sub New(ByVal resourceName As String, ByVal resKind As String, ByVal actualMode As Boolean, ByVal actualWork As Decimal, ByVal normCode As String,
                       ByVal fixedExpense As Decimal, ByVal productivity As Decimal, ByVal rate As Decimal, ByVal quantity As Decimal,
                       ByVal utilization As Decimal, ByVal correction As Decimal, ByVal localNorm As LocalNormReader)

            Me.ResourceName = resourceName
            Me.ResKind = resKind
            Me.ActualMode = actualMode
            Me.ActualWork = actualWork
            Me.NormCode = normCode
            Me.FixedExpense = fixedExpense
            Me.Productivity = productivity
            Me.Rate = rate
            Me.Quantity = quantity
            Me.Utilization = utilization
            Me.Correction = correction
            Me.LocalNorm = localNorm
        End Sub

        Public Overloads Function GetName() As Object Implements TreeItemData.GetName
            Return ResourceName
        End Function
    End Class
    ''' <summary>
    ''' Tag of a team node: the team's share of the team parent's work and whether the user fixed
    ''' that share.
    ''' </summary>
    Private Class TeamData : Implements TreeItemData
        Public Work As Decimal
        ''' <summary>
        ''' When True, distributeTeamWorks leaves Work unchanged and subtracts it from the work
        ''' spread over the other teams.
        ''' </summary>
        Public Fixed As Boolean
        Public Team As ResourceTeam
        Public ReadOnly Property Name As String
            Get
                Return Team.Resource.Name
            End Get
        End Property
        Public Assignment As MSProject.Assignment
        Public Sub New(ByVal work As Decimal, ByRef team As ResourceTeam,
                       Optional ByRef assnt As MSProject.Assignment = Nothing)
            Me.Work = work
            Me.Team = team
            Me.Assignment = assnt
            Fixed = False
        End Sub
        Public Overloads Function GetName() As Object Implements TreeItemData.GetName
            Return Name
        End Function
    End Class
    ''' <summary>
    ''' Tag of a derived child node that has no local norm; Work and ActualWork come from the
    ''' planned and actual calculations at the same tree position.
    ''' </summary>
    Private Class WorkData : Implements TreeItemData
        Public Resource As ResProperties
        Public Work As Decimal
        Public ActualWork As Decimal

        Public Sub New(ByVal pResource As ResProperties, ByVal pWork As Decimal, ByVal pActualWork As Decimal)
            Resource = pResource : Work = pWork : ActualWork = pActualWork
        End Sub
        Public Overloads Function GetName() As Object Implements TreeItemData.GetName
            Return Resource.Name
        End Function
    End Class
#End Region

    ''' <summary>
    ''' Adds the mode labels before readTask selects one of them. The period is built from the
    ''' master project before any switch to a subproject.
    ''' </summary>
    Public Sub New(ByRef pProj As MSProject.Project, ByRef pTask As MSProject.Task, ByRef pNormStore As NormPool)
        InitializeComponent()
        calcModeBox.Items.Add(mode_AsMSProject)
        calcModeBox.Items.Add(mode_Productivity)
        calcModeBox.Items.Add(mode_Duration)
        Me.task = pTask : Me.normStore = pNormStore
        Me.proj = pProj : Me.period = New TotalPeriod(proj)

        ' Task.Project names the file that owns the task; a name other than the master's file name
        ' without extension means the task belongs to an inserted subproject.
        If pTask.Project <> System.IO.Path.GetFileNameWithoutExtension(pProj.Name) Then
            Me.taskInSubproj = True
            Dim subproj As MSProject.Project = Nothing
            Dim subTask As MSProject.Task = Nothing
            Try

                ' Opens the subproject file from the master's folder, which makes it the active
                ' project; the task is matched there by both ID and Name.
                If PPInterop.application.FileOpenEx(pProj.Path & "\" & pTask.Project) Then
                    subproj = PPInterop.application.ActiveProject
                    For Each t As MSProject.Task In subproj.Tasks
                        If t.Project = System.IO.Path.GetFileNameWithoutExtension(subproj.Name) AndAlso
                            (t.ID = pTask.ID And t.Name = pTask.Name) Then
                            subTask = t : Exit For
                        End If
                    Next
                End If
            Catch er As Exception
                Misc.ShowExtError("Error opening subproject. Project " & System.IO.Path.GetFileNameWithoutExtension(pProj.Name) &
                             ", subproject: " & pTask.Project & vbCr, er.ToString)
            End Try

            ' When no match is found, the dialog keeps editing the master project and task.
            ' taskInSubproj stays True only when the subproject file was opened, so the close
            ' handler closes that file and not the master project.
            If subproj Is Nothing Then Me.taskInSubproj = False
            ' A message is shown, but the dialog still opens in this case.
            If subTask Is Nothing Then
                MsgBox("Selected task is in a subproject. Failed to open subproject", vbCritical)
            Else
                Me.proj = subproj : Me.task = subTask
            End If
        End If

        assnList = New List(Of AssnData)
        normList = New List(Of NormData)
        teamList = New List(Of TeamData)

        ' Image keys are resource kind strings, so each node picks its icon by setting ImageKey to
        ' its resource's Kind.
        Dim imglist_Calendar As New ImageList
        imglist_Calendar.Images.Add("0.ОБЪЕМЫ", My.Resources.images.RB_BTN_FilterVolume)
        imglist_Calendar.Images.Add("1.СТАТЬИ", My.Resources.images.RB_BTN_FilterItem)
        imglist_Calendar.Images.Add("2.МАТ", My.Resources.images.RB_BTN_FilterMaterial)
        imglist_Calendar.Images.Add("2.КОМПЛ", My.Resources.images.RB_BTN_FilterMaterialSet)
        imglist_Calendar.Images.Add("2.ПОЛУФ", My.Resources.images.RB_BTN_FilterComponent)
        imglist_Calendar.Images.Add("3.ТРУД", My.Resources.images.RB_BTN_FilterWork)
        imglist_Calendar.Images.Add("3.ПОМОЩН", My.Resources.images.RB_BTN_FilterHelper)
        imglist_Calendar.Images.Add("3.ВОДИТ", My.Resources.images.RB_BTN_FilterDriver)
        imglist_Calendar.Images.Add("4.МАШ", My.Resources.images.RB_BTN_FilterMachine)
        imglist_Calendar.Images.Add("5.КОМАНДЫ", My.Resources.images.RB_BTN_FilterTeam)
        imglist_Calendar.Images.Add("6.ЦЕНТРЫ", My.Resources.images.RB_BTN_FilterCC)
        imglist_Calendar.Images.Add("6.ЦТРУД", My.Resources.images.RB_BTN_FilterWC)
        imglist_Calendar.Images.Add("6.ЦМАТ", My.Resources.images.RB_BTN_FilterMC)
        imglist_Calendar.Images.Add("7.ЛИМИТЫ", My.Resources.images.RB_BTN_FilterFinLimit)
        imglist_Calendar.Images.Add("7.ЛИМПОСТ", My.Resources.images.RB_BTN_FilterDlvLimit)
        Me.crTreeView.ImageList = imglist_Calendar
        Me.crTreeView.ShowRootLines = True
        ' Runs only after proj and task are final, so a subproject task is read from the
        ' subproject.
        readTask()
    End Sub

#Region "Tree management"
    ''' <summary>
    ''' Empties the three working lists, the tree and the team parent link; callers reload through
    ''' readTask afterwards.
    ''' </summary>
    Private Sub clear()
        assnList.Clear()
        teamList.Clear()
        normList.Clear()
        Me.crTreeView.Nodes.Clear()
        teamParentNode = Nothing
    End Sub
    ''' <summary>
    ''' Rebuilds all dialog state from the project: recalculates the task, reads assignments, teams
    ''' and local norms through a TaskCalculator, and fills the tree. Any edits not yet applied are
    ''' discarded.
    ''' </summary>
    Private Sub readTask()

        ' Recalculates the task in the active project first so the values read below are current;
        ' this is skipped when the license task limit is exceeded.
        If Not LicenseRestrictions.TaskLimitExceeded(True) Then
            Call Modules.ResourceBudget.CalculateTask(PPInterop.application.ActiveProject, task, Nothing)
        End If

        clear()
        ' A fresh logger for each reload, shared by the TaskCalculator and the NormCalculator
        ' created below.
        logger = New CalcLogger

        taskName.Text = task.Name
        ' Any mode other than duration or productivity is shown as the Microsoft Project mode.
        Dim mode As TaskCalculator.CalcMode = TaskCalculator.GetCalcMode(task)
        If mode = TaskCalculator.CalcMode.duration Then
            Me.calcModeBox.SelectedItem = mode_Duration
        ElseIf mode = TaskCalculator.CalcMode.productivity Then
            Me.calcModeBox.SelectedItem = mode_Productivity
        Else
            Me.calcModeBox.SelectedItem = mode_AsMSProject
        End If

        Dim c As New TaskCalculator(normStore, proj, logger)
        c.Period = period
        Me.initialAssns = c.GetAssignedCRs(task)
        Me.initialTeams = c.GetAssignedTeams(task)
        Me.initialNorms = c.GetLocalNorms(task)
        ' The NormCalculator must exist before addAssignment runs, because buildAssignment calls
        ' it for every node.
        Me.nc = New NormCalculator(normStore, initialNorms, logger, 0)

        For Each crAssn As CRAssignment In Me.initialAssns
            assnList.Add(New AssnData(crAssn.Resource, crAssn.Work, crAssn.Assignment))
        Next

        For Each teamAssn As TeamAssignment In Me.initialTeams
            ' Each team entry takes the pool team found by the assignment's resource name.
            teamList.Add(New TeamData(teamAssn.Work, normStore.GetTeamByName(teamAssn.Resource.Name), teamAssn.Assignment))
        Next

        For Each lnnr As LocalNormReader In Me.initialNorms
            With lnnr
                ' ActualMode is True only for the fact actualization; applyChanges maps it back
                ' the same way.
                normList.Add(New NormData(.Resource.Name, .Resource.Kind, .Actualization = LocalNorm.ActualizationMode.fact,
                    .ActualWork, .NormCode, .FixedExpense, .Productivity, .Rate,
                        .Quantity, .Utilization, .Correction, lnnr))
            End With
        Next

        For Each d In assnList
            Dim code As String = d.Resource.Code
            ' addAssignment returns the top-level index of the new node, which is used to remember
            ' the team parent; if several assignments match the code, the last one wins.
            Dim index As Integer = Me.addAssignment(d)
            If code = c.TeamParentCode Then
                Me.teamParentNode = Me.crTreeView.Nodes(index)
            End If
        Next

        ' Navigation steps the task ID, skipping empty rows. The bounds are ID 1 and the active
        ' project's task count.
        prevTaskBtn.Enabled = task.ID <> 1
        nextTaskBtn.Enabled = task.ID <> PPInterop.application.ActiveProject.Tasks.Count
    End Sub
    ''' <summary>
    ''' Creates a greyed node for a virtual resource and a normal node otherwise, fills its subtree,
    ''' and returns the index that Nodes.Add gives it.
    ''' </summary>
    Private Function addAssignment(assnt As AssnData) As Integer
        Dim res As ResProperties = assnt.Resource
        Dim node As New TreeNode(String.Format("{0} ({1})", res.Name, res.Code))
        node.Tag = assnt
        node.ImageKey = res.Kind
        node.SelectedImageKey = res.Kind
        If res.Virtual Then
            node.ForeColor = Color.DarkGray
        End If
        buildAssignment(assnt, node)
        node.ExpandAll()
        Return Me.crTreeView.Nodes.Add(node)
    End Function
    ''' <summary>
    ''' Runs NormCalculator twice with the same teams, once on the planned work and once on the
    ''' actual work for the period, so that both results have matching positions for addChildren.
    ''' </summary>
    Private Sub buildAssignment(assnt As AssnData, node As TreeNode)
        ' Built from the current teamList, so a rebuild after a team deletion leaves that team
        ' out.
        Dim teams As New List(Of TeamAssignment)

        For Each td As TeamData In teamList
            Dim name As String = td.Name
            teams.Add(New TeamAssignment(normStore.GetTeamByName(name).Resource, name))
        Next

        Dim nodes As List(Of NormCalculator.TreeNode) = nc.Calculate(assnt.Work, assnt.Resource, teams)
        ' With no project assignment, actualWork stays zero and the actual calculation runs on
        ' zero work.
        Dim actualStart As Date, actualFinish As Date, actualWork As Decimal = Nothing

        If assnt.Assignment IsNot Nothing Then
            Call AssignmentHelper.CollectActualWorkForPeriod(period, assnt.Assignment, actualStart, actualFinish, actualWork, False)
            ' Only material figures are divided by 60; other resource types keep the collected
            ' value.
            If assnt.Assignment.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                actualWork /= 60
            End If
        End If

        Dim nodesOfActWork As List(Of NormCalculator.TreeNode) = nc.Calculate(actualWork, assnt.Resource, teams)

        Call addChildren(node, nodes, nodesOfActWork)
    End Sub
    ''' <summary>
    ''' Adds calculated nodes under node recursively. children and childrenActual are walked by the
    ''' same index, so they need the same shape at every level.
    ''' </summary>
    Private Sub addChildren(node As TreeNode, children As List(Of NormCalculator.TreeNode), childrenActual As List(Of NormCalculator.TreeNode))

        For i As Int16 = 0 To children.Count - 1
            Dim c As NormCalculator.TreeNode = children(i)
            ' The node is named by its norm code; AfterSelect compares this name with the tag's
            ' NormCode and warns when a different norm will be edited.
            If TypeOf c.Value Is LocalNormWriter Then
                Dim lnw As LocalNormWriter = c.Value
                Dim n As New TreeNode(String.Format("{0} ({1})", lnw.Resource.Name, lnw.ResCode))
                n.Name = lnw.NormCode
                n.ImageKey = lnw.Resource.Kind
                n.SelectedImageKey = lnw.Resource.Kind
                If lnw.Virtual Then
                    n.ForeColor = Color.DarkGray
                End If
                ' Matches by resource name against every local norm of the task; if several match,
                ' the last one is taken.
                Dim foundLocalNorm As NormData = Nothing
                For Each nd As NormData In normList
                    If nd.ResourceName = lnw.Resource.Name Then foundLocalNorm = nd
                Next
                ' Without a local norm, a child of a team node gets the team member as its tag
                ' when the team holds that resource, and no tag otherwise. Any other child gets a
                ' WorkData with its planned and actual work.
                If foundLocalNorm Is Nothing Then
                    If TypeOf node.Tag Is TeamData Then
                        Dim parentTeam As TeamData = node.Tag
                        Dim team As ResourceTeam = parentTeam.Team
                        If team.ContainsRes(lnw.Resource.Name) Then
                            n.Tag = team.MemberByRes(lnw.Resource.Name)
                        End If
                    Else
                        n.Tag = New WorkData(lnw.Resource, c.Work, childrenActual(i).Work)
                    End If
                Else
                    n.Tag = foundLocalNorm
                End If
                Call addChildren(n, c.Children, childrenActual(i).Children)
                node.Nodes.Add(n)

            ElseIf TypeOf c.Value Is ResourceTeam Then
                Dim rt As ResourceTeam = c.Value
                For Each t As TeamData In teamList
                    If rt.Name = t.Name Then
                        Dim res As ResProperties = rt.Resource
                        Dim n As New TreeNode(String.Format("{0} ({1})", res.Name, res.Code))
                        n.Tag = t
                        n.ImageKey = res.Kind
                        n.SelectedImageKey = res.Kind
                        node.Nodes.Add(n)
                        Call addChildren(n, c.Children, childrenActual(i).Children)
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Gathers norm codes from the whole subtree, children before the node itself: team member tags
    ''' give CodeOfCR, norm tags give NormCode, and other tags add nothing.
    ''' </summary>
    Private Function getCodes(nodes As TreeNodeCollection) As List(Of String)
        Dim c As New List(Of String)
        For Each n As TreeNode In nodes
            c.AddRange(getCodes(n.Nodes))
            If n.Tag IsNot Nothing Then
                If TypeOf n.Tag Is TeamMember Then
                    c.Add(CType(n.Tag, TeamMember).CodeOfCR)
                ElseIf TypeOf n.Tag Is NormData Then
                    c.Add(CType(n.Tag, NormData).NormCode)
                End If
            End If
        Next
        Return c
    End Function
    ''' <summary>
    ''' Resource code of the team parent assignment, or an empty string when there is no team
    ''' parent.
    ''' </summary>
    Private Function teamParentCode() As String
        If teamParentNode IsNot Nothing Then
            Dim d As AssnData = teamParentNode.Tag
            Return d.Resource.Code
        Else
            Return String.Empty
        End If
    End Function
#End Region

    ''' <summary>
    ''' Writes the edited lists into the project in a fixed order: check the team work sum, store
    ''' the calculation mode, delete removed assignments and norms, write assignment work and local
    ''' norms, then delete and write teams. Returns False only when the team check fails, which
    ''' happens before anything is written.
    ''' </summary>
    Private Function applyChanges() As Boolean
        applyChanges = True

        ' Team works must add up exactly to the parent's work. For example, a parent of 100 with
        ' teams of 30, 28 and 42 passes, while 30, 28 and 41 stops here.
        If teamParentNode IsNot Nothing Then    'check team works
            Dim d As AssnData = teamParentNode.Tag
            Dim sum As Decimal = 0
            For Each t As TeamData In teamList
                sum += t.Work
            Next
            If sum <> d.Work Then
                MsgBox("Сумма трудозатрат команд не равна сумме трудозатрат их вышестоящего назначения. Откорректируйте назначения команд")
                Return False
            End If
        End If

        'Set task calc mode
        Dim mode As Integer
        ' The codes match the TaskCalculator.CalcMode values noted beside them, so readTask's
        ' GetCalcMode restores the same label.
        If CStr(calcModeBox.SelectedItem) = mode_Duration Then
            mode = 1    'TaskCalculator.CalcMode.duration
        ElseIf CStr(calcModeBox.SelectedItem) = mode_Productivity Then
            mode = 2    'TaskCalculator.CalcMode.productivity
        Else
            mode = 0    'TaskCalculator.CalcMode.asProject
        End If
        XMLCustomFieldsManage.SetTaskField(task.UniqueID, "CalcMode", mode)

        'remove deleted assignments
        For Each crOld As CRAssignment In initialAssns
            ' An initial assignment is deleted when no working assignment has the same resource
            ' name.
            Dim found As Boolean = False
            For Each assn As AssnData In assnList
                If crOld.Name = assn.Resource.Name Then
                    found = True
                    Exit For
                End If
            Next
            If Not found Then
                crOld.Assignment.Delete()
            End If
        Next
        'Remove all Local norms that was deleted with assignments
        Dim codes As List(Of String) = getCodes(crTreeView.Nodes)
        ' Codes come from the current tree, so norms under deleted assignments or teams drop out.
        ' Removals are collected first because a list cannot change while For Each walks it.
        Dim deletedNorms As New List(Of NormData)
        For Each ln As NormData In normList
            If Not codes.Contains(ln.NormCode) Then deletedNorms.Add(ln)
        Next
        For Each del As NormData In deletedNorms
            normList.Remove(del)
        Next
        ' Each initial norm's project assignment, found by UniqueID, is deleted when its stored
        ' NormCode is no longer in the tree; norms whose assignment is already gone are skipped.
        For Each ln As LocalNormReader In initialNorms
            Dim assn As MSProject.Assignment = Nothing
            For Each a As MSProject.Assignment In task.Assignments
                If a.UniqueID = ln.UniqueID Then assn = a : Exit For
            Next
            If assn Is Nothing Then Continue For
            If Not codes.Contains(CStr(XMLCustomFieldsManage.GetAssigmentField(assn.UniqueID, "NormCode", Nothing, Nothing))) Then
                assn.Delete()
            End If
        Next

        ' Actual work is written below only when period.IsSet() reports a period.
        Dim storingActualWork As Boolean = period.IsSet()

        'Store assignment values
        For Each assn As AssnData In assnList
            Dim res As MSProject.Resource = Nothing
            ' A resource known to the pool is added through its pool definition. Virtual
            ' resources, pooled or not, get no project assignment here.
            If normStore.ContainsResName(assn.Resource.Name) Then
                Dim crpool As ComplexResource = normStore.GetCRByName(assn.Resource.Name)
                If Not crpool.Resource.Virtual Then
                    res = crpool.Resource.AddToProject(proj)
                    res.Code = crpool.Code
                End If
            ElseIf Not assn.Resource.Virtual Then
                res = assn.Resource.AddToProject(proj)
                res.Code = assn.Resource.Code
            End If

            If res IsNot Nothing Then
                Dim mspAssn As MSProject.Assignment = AssignmentHelper.GetOrCreateAssnByRes(task, res)
                ' Work is written multiplied by 60; for example, 8 becomes 480.
                mspAssn.Work = assn.Work * 60

                'LOCAL NORM
                Dim ln As NormData = assn.LocalNorm
                Dim normCode As String = ln.NormCode
                ' An empty NormCode, the default of AssnData.LocalNorm, means no local norm is
                ' written for this assignment.
                If normCode <> "" Then
                    Dim lnw As New LocalNormWriter()
                    lnw.Resource = assn.Resource
                    lnw.NormCode = normCode
                    lnw.FixedExpense = ln.FixedExpense
                    lnw.Productivity = ln.Productivity
                    lnw.Rate = ln.Rate
                    lnw.Quantity = ln.Quantity
                    lnw.Utilization = ln.Utilization
                    lnw.Correction = ln.Correction
                    lnw.SetAssnFields(task, mspAssn)

                    If storingActualWork Then AssignmentHelper.SetActualWorkForPeriod(mspAssn, period.StartDate.Value, period.EndDate.Value, ln.ActualWork)

                    Dim actualMode As LocalNorm.ActualizationMode = LocalNorm.ActualizationMode.calculated
                    If ln.ActualMode Then actualMode = LocalNorm.ActualizationMode.fact

                    ' The ActualMode field is written only when the assignment already holds a
                    ' non-empty value for it.
                    If Not XMLCustomFieldsManage.GetAssigmentField(mspAssn.UniqueID, "ActualMode", Nothing, Nothing) = "" Then _
                        XMLCustomFieldsManage.SetAssigmentField(mspAssn.UniqueID, "ActualMode", LocalNorm.ActualModeToStr(actualMode))
                End If
            End If
        Next

        'Set localNorms (with assignments' calculated properties of Work etc.)
        For Each ln As NormData In normList
            ' Each remaining norm is found in the initial snapshot by resource name, and that
            ' snapshot's resource is added to the project to get or create the assignment.
            Dim oldAssn As LocalNormReader = initialNorms.ItemByResName(ln.ResourceName)
            Dim lnw As New LocalNormWriter()
            lnw.Resource = oldAssn.Resource
            lnw.NormCode = ln.NormCode
            lnw.FixedExpense = ln.FixedExpense
            lnw.Productivity = ln.Productivity
            lnw.Rate = ln.Rate
            lnw.Quantity = ln.Quantity
            lnw.Utilization = ln.Utilization
            lnw.Correction = ln.Correction

            Dim res As MSProject.Resource = lnw.Resource.AddToProject(proj)
            Dim mspAssn As MSProject.Assignment = AssignmentHelper.GetOrCreateAssnByRes(task, res)
            lnw.SetAssnFields(task, mspAssn)
            ' Actual work is rewritten only when the user changed it and a period is set.
            If oldAssn.ActualWork <> ln.ActualWork And storingActualWork Then AssignmentHelper.SetActualWorkForPeriod(mspAssn, period.StartDate.Value, period.EndDate.Value, ln.ActualWork)

            Dim actualMode As LocalNorm.ActualizationMode = LocalNorm.ActualizationMode.calculated
            If ln.ActualMode Then actualMode = LocalNorm.ActualizationMode.fact

            If Not XMLCustomFieldsManage.GetAssigmentField(mspAssn.UniqueID, "ActualMode", Nothing, Nothing) = "" Then _
                        XMLCustomFieldsManage.SetAssigmentField(mspAssn.UniqueID, "ActualMode", LocalNorm.ActualModeToStr(actualMode))

        Next

        ' Teams from the initial snapshot that no longer appear by name in teamList lose their
        ' project assignment.
        For Each t In initialTeams
            Dim found As Boolean = False
            For Each team As TeamData In teamList
                If team.Name = t.Name Then
                    found = True : Exit For
                End If
            Next
            If Not found Then t.Assignment.Delete()
        Next
        ' Teams are written only while a team parent exists. Each team assignment gets the
        ' NormCode parent code, underscore, team code, for example V1_T2 for parent V1 and team
        ' T2.
        If teamParentNode IsNot Nothing Then
            For Each t As TeamData In teamList
                Dim teamName As String = t.Name
                If normStore.ContainsTeamName(teamName) Then
                    Dim team As ResourceTeam = normStore.GetTeamByName(teamName)
                    Dim res As MSProject.Resource = team.Resource.AddToProject(proj)
                    Dim mspAssn As MSProject.Assignment = AssignmentHelper.GetOrCreateAssnByRes(task, res)
                    mspAssn.Work = t.Work * 60
                    XMLCustomFieldsManage.SetAssigmentField(mspAssn.UniqueID, "NormCode", teamParentCode() & "_" & team.Code)
                    AssignmentHelper.SetAssnField(mspAssn, SM.cfRBAssnResKind, team.Resource.Kind, task.Assignments)
                End If
            Next
        End If

    End Function

#Region "Events"
    ''' <summary>
    ''' Panel values are stored first so the last edit is included; the dialog stays open when
    ''' applyChanges rejects the team works.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        storeSelectedNode()
        If applyChanges() Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#Region "Resource menu commands"
    ''' <summary>
    ''' Opens the resource picker of the given type and appends the chosen resource as a new
    ''' top-level assignment with no project assignment yet. A resource name already in assnList is
    ''' rejected.
    ''' </summary>
    Private Sub addAssn(dlgType As AssignResDlg.DlgType)
        Dim dlg As New AssignResDlg(Me.normStore, dlgType)
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each a In assnList
                If a.Resource.Name = dlg.SelectedRes.Name Then MsgBox("Данное назначение уже существует") : Exit Sub
            Next
            Dim assnt As New AssnData(dlg.SelectedRes, dlg.Work, Nothing)
            assnList.Add(assnt)
            addAssignment(assnt)
        End If
    End Sub
    Private Sub addItemBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addItemBtn.Click
        addAssn(AssignResDlg.DlgType.Item)
    End Sub
    Private Sub addWorkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addWorkBtn.Click
        addAssn(AssignResDlg.DlgType.Work)
    End Sub
    Private Sub addVolumeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addVolumeBtn.Click
        addAssn(AssignResDlg.DlgType.Volume)
    End Sub
    ''' <summary>
    ''' Splits the team parent's work over non-fixed teams in proportion to their productivity for
    ''' the parent's complex resource, after taking out the work of fixed teams. For example, a
    ''' parent of 100, a fixed team of 30 and free teams with productivity 2 and 3 give free work
    ''' 70, ratio 14, and shares 28 and 42. The rounding remainder goes to the last free team, so
    ''' the shares add up to the free work. Requires teamParentNode to be set.
    ''' </summary>
    Private Sub distributeTeamWorks()
        Dim tParent As AssnData = teamParentNode.Tag
        Dim pCR As ComplexResource = normStore.GetCRByName(tParent.Resource.Name)
        '--Distribute work depending on team productivity
        Dim sumTeamProductivity As Decimal = 0
        Dim freeWork As Decimal = tParent.Work
        For Each td As TeamData In teamList
            If Not td.Fixed Then
                sumTeamProductivity += nc.GetTeamProductivity2(td.Team, pCR)
            Else
                freeWork -= td.Work
            End If
        Next

        ' When there are no free teams, or their total productivity is zero, the team works stay
        ' unchanged.
        If sumTeamProductivity > 0 Then
            Dim ratio As Decimal = freeWork / sumTeamProductivity
            Dim lastFree As TeamData = Nothing
            Dim distributed As Decimal = 0
            For Each td As TeamData In teamList
                If Not td.Fixed Then
                    Dim work As Decimal = ratio * nc.GetTeamProductivity2(td.Team, pCR)
                    td.Work = Math.Round(work, ixlemex.NumberBox.GetPrecision(work))
                    distributed += td.Work : lastFree = td
                End If
            Next
            If lastFree IsNot Nothing Then lastFree.Work += freeWork - distributed
        End If
    End Sub
    ''' <summary>
    ''' Deleting a team first moves the selection to the parent, which fires BeforeSelect and stores
    ''' the team panel. If the team list becomes empty, the parent's subtree is rebuilt without
    ''' teams and the team parent is dropped; otherwise the remaining teams are redistributed.
    ''' Deleting the team parent assignment also clears all teams.
    ''' </summary>
    Private Sub deleteBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteBtn.Click
        Dim n As TreeNode = crTreeView.SelectedNode
        If TypeOf n.Tag Is TeamData Then
            'goto parent node
            crTreeView.SelectedNode = teamParentNode

            Me.teamList.Remove(n.Tag)
            n.Remove()
            Dim tParent As AssnData = teamParentNode.Tag
            If teamList.Count = 0 Then
                teamParentNode.Nodes.Clear()
                buildAssignment(tParent, teamParentNode)
                teamParentNode = Nothing
            Else
                distributeTeamWorks()
            End If

        ElseIf TypeOf n.Tag Is AssnData Then
            assnList.Remove(n.Tag)
            If n.Equals(teamParentNode) Then
                teamList.Clear()
                teamParentNode = Nothing
            End If
            n.Remove()
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Fills the work and cost panels from a project assignment; a new assignment that is not yet
    ''' in the project (Nothing) hides both panels. Each period value is collected over the
    ''' reporting period, and its box is cleared when the collection returns False.
    ''' </summary>
    Private Sub showAssnProperties(ByRef a As MSProject.Assignment, resKind As String)
        If a Is Nothing Then
            panel_Work.Visible = False
            panel_Cost.Visible = False
            Exit Sub
        End If

        panel_Work.Text = ResProperties.WorkLabelByKind(resKind)
        panel_Work.Visible = True
        panel_Cost.Visible = True

        workBox.SetValue(AssignmentHelper.GetResVolume(a, False))

        Dim periodStart As Date, periodFinish As Date, propValue As Decimal

        ' Material timescaled work is divided by 60, as in buildAssignment; cost values are used
        ' as collected.
        If AssignmentHelper.CollectTimescaleDataForPeriod(MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, period, a, periodStart, periodFinish, propValue, False) Then
            If a.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                propValue /= 60
            End If
            periodWorkBox.SetValue(propValue)
        Else
            periodWorkBox.Clear()
        End If

        actualWorkBox.SetValue(a.ActualWork)

        If AssignmentHelper.CollectTimescaleDataForPeriod(MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, period, a, periodStart, periodFinish, propValue, False) Then
            If a.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                propValue /= 60
            End If
            periodActualWorkBox.SetValue(propValue)
        Else
            periodActualWorkBox.Clear()
        End If

        costBox.SetValue(a.Cost)

        If AssignmentHelper.CollectTimescaleDataForPeriod(MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledCost, period, a, periodStart, periodFinish, propValue, False) Then
            periodCostBox.SetValue(propValue)
        Else
            periodCostBox.Clear()
        End If

        actualCostBox.SetValue(a.ActualCost)

        If AssignmentHelper.CollectTimescaleDataForPeriod(MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualCost, period, a, periodStart, periodFinish, propValue, False) Then
            periodActualCostBox.SetValue(propValue)
        Else
            periodActualCostBox.Clear()
        End If

        formulaBox.Text = AssignmentHelper.GetAssnField(a, SM.cfRBFormula)

    End Sub
    ''' <summary>
    ''' Shows the norm panel and loads its values, with percentages shown times 100 (0.8 shows as
    ''' 80). When the parent is a team that contains the norm's resource, quantity and utilization
    ''' come from the team member and are locked.
    ''' </summary>
    Private Sub showNorm(n As NormData, Optional parent As Object = Nothing)
        panel_Calculation.Visible = True
        panel_Team.Visible = False
        panel_TeamMember.Visible = False
        panel_Assignment.Visible = False
        panel_Norm.Visible = True
        panel_Norm.BringToFront()
        deleteBtn.Enabled = False
        addTeamBtn.Enabled = False

        normCodeBox.Text = n.NormCode
        normResKindBox.Text = n.ResKind
        normActualModeBox.Checked = n.ActualMode
        normActualWorkBox.SetValue(n.ActualWork)
        normActualWorkLabel.Text = ResProperties.ActualWorkLabelByKind(n.ResKind)
        normFixedExpenseBox.SetValue(n.FixedExpense)
        normProductivityBox.SetValue(n.Productivity)
        normRateBox.SetValue(n.Rate)
        normQuantityBox.SetValue(CInt(n.Quantity))
        normUtilizationBox.SetValue(n.Utilization * 100)
        normCorrectionBox.SetValue(n.Correction * 100)

        If TypeOf parent Is TeamData Then
            Dim t As ResourceTeam = CType(parent, TeamData).Team
            If t.ContainsRes(n.ResourceName) Then
                normQuantityBox.ReadOnly = True
                normUtilizationBox.ReadOnly = True
                Dim m = t.MemberByRes(n.ResourceName)
                normQuantityBox.SetValue(m.Quantity)
                normUtilizationBox.SetValue(m.Utilization * 100)
            Else
                normQuantityBox.ReadOnly = False
                normUtilizationBox.ReadOnly = False
            End If
        Else
            normQuantityBox.ReadOnly = False
            normUtilizationBox.ReadOnly = False
        End If

        ' The project assignment is found by the UniqueID kept in the norm's source reader.
        Dim a As MSProject.Assignment = task.Assignments(n.LocalNorm.UniqueID)
        showAssnProperties(a, n.ResKind)
    End Sub
    ''' <summary>
    ''' Shows the team's productivity for the team parent's complex resource, found by matching
    ''' codes, together with its work. Work is editable only for a fixed team, because
    ''' distributeTeamWorks sets the work of the others.
    ''' </summary>
    Private Sub showTeam(teamD As TeamData)
        panel_Calculation.Visible = False
        panel_Assignment.Visible = False
        panel_Norm.Visible = False
        panel_TeamMember.Visible = False
        panel_Team.Visible = True
        panel_Team.BringToFront()
        deleteBtn.Enabled = True
        addTeamBtn.Enabled = False

        If teamParentNode IsNot Nothing Then
            Dim pc As String = teamParentCode()
            Dim pr As ComplexResource = Nothing
            For Each r As ComplexResource In normStore.Resources
                If r.Code = pc Then
                    pr = r : Exit For
                End If
            Next
            Dim tp As Decimal = nc.GetTeamProductivity2(normStore.GetTeamByName(teamD.Name), pr)
            teamProductivityBox.SetValue(tp)
            teamWorkBox.SetValue(teamD.Work)
            teamWorkBox.ReadOnly = Not teamD.Fixed
            teamFixBox.Checked = teamD.Fixed
            showAssnProperties(teamD.Assignment, "5.КОМАНДЫ")
        Else
            teamProductivityBox.Clear()
            teamWorkBox.Clear()
        End If

    End Sub
    ''' <summary>
    ''' Team members are shown read-only, with utilization as a percent with two decimals.
    ''' </summary>
    Private Sub showTeamMember(member As TeamMember)
        panel_Calculation.Visible = False
        panel_Assignment.Visible = False
        panel_Norm.Visible = False
        panel_Team.Visible = False
        panel_TeamMember.Visible = True
        panel_TeamMember.BringToFront()
        deleteBtn.Enabled = False
        addTeamBtn.Enabled = False

        teamQuantityBox.Text = member.Quantity.ToString
        teamUtilizationBox.Text = (member.Utilization * 100).ToString("F")
    End Sub
    ''' <summary>
    ''' Volume-category assignments show only the assignment panel; the others also show the norm
    ''' panel, loaded from the assignment's LocalNorm. The work box is read-only for virtual
    ''' resources, and the label and property panels use the volume kind key.
    ''' </summary>
    Private Sub showAssignment(assnt As AssnData)
        panel_Calculation.Visible = False
        If assnt.Resource.Category = ResProperties.Categories.Volume Then
            panel_Assignment.Visible = True
            panel_Assignment.BringToFront()
        Else
            panel_Norm.Visible = True
            panel_Norm.BringToFront()
            Dim n As NormData
            If assnt.LocalNorm Is Nothing Then
                n = New NormData(assnt.Resource.Name, assnt.Resource.Kind, False, 0, "", 0, 0, 0, 0, 0, 0, Nothing)
            Else
                n = assnt.LocalNorm
            End If
            normResKindBox.Text = assnt.Resource.Kind
            normCodeBox.Text = n.NormCode
            normActualModeBox.Checked = n.ActualMode
            normActualWorkBox.SetValue(n.ActualWork)
            normActualWorkLabel.Text = ResProperties.ActualWorkLabelByKind(assnt.Resource.Kind)
            normFixedExpenseBox.SetValue(n.FixedExpense)
            normProductivityBox.SetValue(n.Productivity)
            normRateBox.SetValue(n.Rate)
            normQuantityBox.SetValue(CInt(n.Quantity))
            normUtilizationBox.SetValue(n.Utilization * 100)
            normCorrectionBox.SetValue(n.Correction * 100)
        End If


        panel_Team.Visible = False
        panel_TeamMember.Visible = False
        deleteBtn.Enabled = True


        assnWorkBox.SetValue(assnt.Work)
        assnWorkBox.ReadOnly = assnt.Resource.Virtual
        assnWorkLabel.Text = ResProperties.WorkLabelByKind("0.ОБЪЕМЫ")

        showAssnProperties(assnt.Assignment, "0.ОБЪЕМЫ")
    End Sub
    ''' <summary>
    ''' Shows the calculated work of a derived node: planned work goes to the total work box and
    ''' actual work to the period actual box, and costs are hidden.
    ''' </summary>
    Private Sub showVirtualAssignment(workD As WorkData)
        panel_Work.Visible = True
        panel_Cost.Visible = False
        panel_Calculation.Visible = False
        panel_Norm.Visible = False
        panel_Team.Visible = False
        panel_TeamMember.Visible = False
        panel_Assignment.Visible = False
        deleteBtn.Enabled = False
        addTeamBtn.Enabled = False

        panel_Work.Text = ResProperties.WorkLabelByKind(workD.Resource.Kind)
        workBox.SetValue(workD.Work)
        periodWorkBox.Clear()
        actualWorkBox.Clear()
        periodActualWorkBox.SetValue(workD.ActualWork)
    End Sub
    ''' <summary>
    ''' Picks the panel by tag type. On an assignment node, the add-team button is enabled only when
    ''' no team parent exists yet or the node is the team parent. A node without a tag hides every
    ''' panel.
    ''' </summary>
    Private Sub crTreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles crTreeView.AfterSelect
        If e.Node.Tag IsNot Nothing Then
            If TypeOf e.Node.Tag Is TeamData Then
                showTeam(e.Node.Tag)
            ElseIf TypeOf e.Node.Tag Is NormData Then
                If CType(e.Node.Tag, NormData).NormCode = e.Node.Name Then
                    ReadOnlyNormWarning.Visible = False
                Else
                    ReadOnlyNormWarning.Visible = True
                    ReadOnlyNormWarning.Text = String.Format("Выбранный норматив не существует. Будет отредактирован норматив '{0}'.", CType(e.Node.Tag, NormData).NormCode)
                End If
                ' The parent's tag decides whether quantity and utilization are locked to team
                ' member values.
                showNorm(e.Node.Tag, e.Node.Parent.Tag)
            ElseIf TypeOf e.Node.Tag Is AssnData Then
                'enable "add team" btn
                If teamParentNode Is Nothing Or e.Node.Equals(teamParentNode) Then
                    addTeamBtn.Enabled = True
                Else
                    addTeamBtn.Enabled = False
                End If
                showAssignment(e.Node.Tag)
                'TeamMember is stored with CR code
            ElseIf TypeOf e.Node.Tag Is TeamMember Then
                showTeamMember(e.Node.Tag)
            ElseIf TypeOf e.Node.Tag Is WorkData Then
                showVirtualAssignment(e.Node.Tag)
            End If
        Else
            panel_Work.Visible = False
            panel_Cost.Visible = False
            panel_Calculation.Visible = False
            panel_Norm.Visible = False
            panel_Team.Visible = False
            panel_TeamMember.Visible = False
            panel_Assignment.Visible = False
            deleteBtn.Enabled = False
            addTeamBtn.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Copies the visible panel back into the selected node's data before the selection moves or
    ''' changes are applied. Percent boxes are divided by 100 (80 becomes 0.8) and quantity is
    ''' converted to an integer. A new work value on the team parent or on a team triggers
    ''' redistribution of the team works.
    ''' </summary>
    Private Sub storeSelectedNode()
        If crTreeView.SelectedNode Is Nothing Then Exit Sub
        Dim n As TreeNode = crTreeView.SelectedNode
        If TypeOf n.Tag Is AssnData Then
            Dim selAssn As AssnData = n.Tag
            selAssn.Work = assnWorkBox.GetValue

            If n.Equals(teamParentNode) Then
                distributeTeamWorks()
            End If

            ' Volume assignments have no norm values to keep; for the others, the panel values
            ' overwrite the LocalNorm fields in place and its reader is kept.
            If selAssn.Resource.Category <> ResProperties.Categories.Volume Then
            Dim ln As New NormData(selAssn.Resource.Name, selAssn.Resource.Kind,
                                   normActualModeBox.Checked, normActualWorkBox.GetValue,
                                   normCodeBox.Text, normFixedExpenseBox.GetValue,
                                   normProductivityBox.GetValue, normRateBox.GetValue, CInt(normQuantityBox.GetValue),
                                   CSng(normUtilizationBox.GetValue) / 100, CSng(normCorrectionBox.GetValue) / 100, Nothing)
            If selAssn.LocalNorm Is Nothing Then selAssn.LocalNorm = ln
            selAssn.LocalNorm.NormCode = ln.NormCode
            selAssn.LocalNorm.ActualMode = ln.ActualMode
            selAssn.LocalNorm.ActualWork = ln.ActualWork
            selAssn.LocalNorm.FixedExpense = ln.FixedExpense
            selAssn.LocalNorm.Productivity = ln.Productivity
            selAssn.LocalNorm.Rate = ln.Rate
            selAssn.LocalNorm.Quantity = ln.Quantity
            selAssn.LocalNorm.Utilization = ln.Utilization
            selAssn.LocalNorm.Correction = ln.Correction
            End If
        ElseIf TypeOf n.Tag Is NormData Then
            Dim ln As NormData = n.Tag
            ln.ActualMode = normActualModeBox.Checked
            ln.ActualWork = normActualWorkBox.GetValue
            ln.FixedExpense = normFixedExpenseBox.GetValue
            ln.Productivity = normProductivityBox.GetValue
            ln.Rate = normRateBox.GetValue
            ln.Quantity = CInt(normQuantityBox.GetValue)
            ln.Utilization = CSng(normUtilizationBox.GetValue) / 100
            ln.Correction = CSng(normCorrectionBox.GetValue) / 100
        ElseIf TypeOf n.Tag Is TeamData Then
            Dim td As TeamData = n.Tag
            td.Work = teamWorkBox.GetValue
            distributeTeamWorks()
        End If
    End Sub
    ''' <summary>
    ''' Runs before the selection changes, while SelectedNode still points at the node whose panel
    ''' is shown.
    ''' </summary>
    Private Sub crTreeView_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles crTreeView.BeforeSelect
        storeSelectedNode()
    End Sub
    ''' <summary>
    ''' Depth-first search from n that selects the first node whose tag name equals src and reports
    ''' whether one was found.
    ''' </summary>
    Private Function selectNodeBySource(n As TreeNode, src As Object) As Boolean

        If CType(n.Tag, TreeItemData).GetName = src Then
            crTreeView.SelectedNode = n : Return True
        End If

        Dim c As TreeNode = n.FirstNode
        While c IsNot Nothing
            If selectNodeBySource(c, src) Then Return True
            c = c.NextNode()
        End While

        Return False
    End Function
    ''' <summary>
    ''' Applies changes without closing: remembers the selected node's name, writes the lists,
    ''' recalculates the task, rebuilds the tree through readTask, and reselects a node with the
    ''' same name. COM errors from the recalculation are ignored, so the reload still runs.
    ''' </summary>
    Private Sub applyBtn_Click(sender As Object, e As EventArgs) Handles applyBtn.Click

        storeSelectedNode()
        Dim selectedSource As Object = Nothing
        If crTreeView.SelectedNode IsNot Nothing AndAlso TypeOf crTreeView.SelectedNode.Tag Is TreeItemData Then selectedSource = CType(crTreeView.SelectedNode.Tag, TreeItemData).GetName
        applyChanges()

        Try
            If Not LicenseRestrictions.TaskLimitExceeded(True) Then
                Call Modules.ResourceBudget.CalculateTask(PPInterop.application.ActiveProject, task, Nothing)
            End If
        Catch ex As System.Runtime.InteropServices.COMException
        End Try

        Me.readTask() 'reload updated 'task'
        If selectedSource IsNot Nothing Then 'restore selected node
            For Each n As TreeNode In crTreeView.Nodes
                If selectNodeBySource(n, selectedSource) Then Exit For
            Next
        End If
    End Sub
    ''' <summary>
    ''' Handles both arrows: stores and applies edits, and stops if applyChanges fails. It then
    ''' steps the task ID by plus or minus one, skipping IDs that return no task. An index outside
    ''' the active project's tasks throws, and the current task is reloaded instead; readTask runs
    ''' in both cases because clear() has already emptied the tree.
    ''' </summary>
    Private Sub nextTaskBtn_Click(sender As Object, e As EventArgs) Handles nextTaskBtn.Click, prevTaskBtn.Click
        storeSelectedNode()
        If Not applyChanges() Then Exit Sub
        clear()
        Dim taskID As Int32 = task.ID
        Dim stepID As Int32
        If sender Is nextTaskBtn Then
            stepID = 1
        Else
            stepID = -1
        End If
        Dim nextTask As MSProject.Task = Nothing
        Try
            Do
                taskID += stepID
                nextTask = PPInterop.application.ActiveProject.Tasks(taskID)
            Loop While nextTask Is Nothing
        Catch ex As Exception
            MsgBox("last task?")
            Me.readTask()
            Exit Sub
        End Try
        task = nextTask
        Me.readTask()
    End Sub
    ''' <summary>
    ''' Updates the fixed flag, stores the team work (which redistributes the other teams), and
    ''' redraws the panel so the work box's read-only state follows the flag.
    ''' </summary>
    Private Sub teamFixBox_CheckedChanged(sender As Object, e As EventArgs) Handles teamFixBox.CheckedChanged
        If Not TypeOf crTreeView.SelectedNode.Tag Is TeamData Then Exit Sub
        Dim td As TeamData = crTreeView.SelectedNode.Tag
        td.Fixed = teamFixBox.Checked
        storeSelectedNode()
        showTeam(td)
    End Sub
    ''' <summary>
    ''' Builds a local norm for each non-volume assignment from the single volume assignment. The
    ''' code is the volume code, an underscore and the resource code; the rate is the assignment
    ''' work divided by the volume work, so volume work 50 and assignment work 200 give a rate of 4.
    ''' Zero or several volume assignments stop with a message. Only in-memory data changes until
    ''' applyChanges runs.
    ''' </summary>
    Private Sub creLocalNorm_Click(sender As Object, e As EventArgs) Handles creLocalNorm.Click
        '===for debug
        Try

            Dim volumeCode As String = ""
            Dim volumeValue As Double = 1
            For Each assn In assnList
                If assn.Resource.Category = ResProperties.Categories.Volume Then
                    If volumeCode = "" Then
                        volumeCode = assn.Resource.Code
                        volumeValue = assn.Work
                    Else
                        MsgBox("На задачу назначено несколько ресурсов Объем")
                        Exit Sub
                    End If
                End If
            Next
            If volumeCode = "" Then MsgBox("На задачу не назначен ресурс Объем") : Exit Sub

            For Each assn In assnList
                If assn.Resource.Category <> ResProperties.Categories.Volume Then
                    Dim ln = New NormData(assn.Resource.Name, assn.Resource.Kind, False, 0, volumeCode & "_" & assn.Resource.Code, 0, 0, assn.Work / volumeValue, 0, 0, 0, Nothing)
                    If assn.LocalNorm Is Nothing Then assn.LocalNorm = ln
                    assn.LocalNorm.NormCode = ln.NormCode
                    assn.LocalNorm.ActualMode = ln.ActualMode
                    assn.LocalNorm.ActualWork = ln.ActualWork
                    assn.LocalNorm.FixedExpense = ln.FixedExpense
                    assn.LocalNorm.Productivity = ln.Productivity
                    assn.LocalNorm.Rate = ln.Rate
                    assn.LocalNorm.Quantity = ln.Quantity
                    assn.LocalNorm.Utilization = ln.Utilization
                    assn.LocalNorm.Correction = ln.Correction
                End If
            Next
            If crTreeView.SelectedNode IsNot Nothing AndAlso TypeOf crTreeView.SelectedNode.Tag Is AssnData Then showAssignment(crTreeView.SelectedNode.Tag)
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub
#End Region

#Region "licensing"
    ''' <summary>
    ''' Under the EDU license only the Microsoft Project mode may be chosen. Selecting another mode
    ''' shows the restriction and switches back; the switch back re-enters this handler but passes
    ''' the check.
    ''' </summary>
    Private Sub calcModeBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles calcModeBox.SelectedIndexChanged
        If Activation.License = EnumLicenseType.EDU.ToString() And calcModeBox.SelectedItem <> mode_AsMSProject Then
            MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, My.Resources.messages.LicLim_CalcMode), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            calcModeBox.SelectedItem = mode_AsMSProject
        End If
    End Sub
#End Region
    ''' <summary>
    ''' For a subproject task, the active project is the opened subproject file, which is closed
    ''' without saving; the master project stays open.
    ''' </summary>
    Private Sub EditTask_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If taskInSubproj Then
            PPInterop.application.FileCloseEx(MSProject.PjSaveType.pjDoNotSave)
        End If
    End Sub
End Class
End Namespace
