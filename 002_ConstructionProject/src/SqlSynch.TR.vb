' Copies resource-management tasks and their assignments from the database into a Microsoft
' Project plan, and keeps one shared SQL connection for a set of table adapters. Each constructor
' takes the active or given project, opens that connection and points every adapter at it. Dispose
' releases the connection and the adapters. Update_RM_Plan switches off parts of the application
' state, appends each stored task, and then restores the state. Update_PM_Plan runs one expression
' against a Test object and shows the result.
Imports MSProject = Microsoft.Office.Interop.MSProject

Partial Public Class SqlSynch
    Implements IDisposable 'реализация интерфейса для очистки неуправляемых ресурсов 

    Public Sub Update_RM_Plan()
        Try
            ' The saved state must be restored on every exit. The early return and the normal end
            ' call Revert. The Catch block cannot see savedState, so it calls EnableAll instead.
            Dim savedState = AppState.Disable(True, True, True)
            If PPInterop.application.ActiveProject Is Nothing Then
                AppState.Revert(savedState)
                Exit Sub
            End If
            Dim CurProj = PPInterop.application.ActiveProject
            Dim TaskAdapter = New RLTableAdapters.TASKS_RMTableAdapter With {.Connection = UltraXLS.CommonMisc.db}
            Dim AssnByTaskAdapter = New RLTableAdapters.ASSIGNMENTS_RM_ByTaskGuidTableAdapter With {.Connection = UltraXLS.CommonMisc.db}

            Dim AP = New AssnHelper(CurProj)
            Dim DTV = TaskAdapter.GetData.DefaultView
            ' Rows are sorted by project and then by task ID, so tasks are appended in outline
            ' order. The outline levels set below depend on that order.
            DTV.Sort = "PROJ_ID, TASK_ID"
            For I = 0 To DTV.Count - 1
                Dim tr = CType(DTV(I).Row, RL.TASKS_RMRow)
                Dim nt = CurProj.Tasks.Add(tr.TASK_NAME)
                nt.Type = MSProject.PjTaskFixedType.pjFixedWork
                ' The stored level is shifted down by one. For example, a stored level 1 becomes
                ' level 2 in Project.
                Dim lvl = tr.TASK_OUTLINE_LEVEL + 1
                nt.OutlineLevel = lvl
                PMTaskFields.PM_TASK_GUID(nt) = tr.TASK_GUID
                ' The stored start becomes a Start No Earlier Than constraint. The stored finish
                ' is only a deadline, so it does not fix the finish date.
                nt.ConstraintType = MSProject.PjConstraint.pjSNET
                nt.ConstraintDate = tr.TASK_START_DATE
                nt.Deadline = tr.TASK_FINISH_DATE
                PMTaskFields.PM_Location(nt) = ""
                Dim DTR = AssnByTaskAdapter.GetData(tr.TASK_GUID)
                If DTR.Count > 0 Then
                    ' A child task named "Работы" is added one level deeper, and only when the
                    ' task has assignments. It carries the same GUID as its parent, so both map
                    ' back to one source row.
                    Dim TaskAssn = CurProj.Tasks.Add("Работы")
                    TaskAssn.OutlineLevel = lvl + 1
                    PMTaskFields.PM_TASK_GUID(TaskAssn) = tr.TASK_GUID
                    For Each TR1 As RL.ASSIGNMENTS_RM_ByTaskGuidRow In DTR.Rows
                        ' AssnHelper receives each row's resource name, type, work and units.
                        AP.Assign(TaskAssn, TR1.RES_NAME, TR1.RES_RTYPE, TR1.ASSN_WORK, TR1.ASSN_UNITS)
                    Next
                End If

            Next

            AppState.Revert(savedState)

        Catch ex As Exception
            AppState.EnableAll()
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Sub Update_PM_Plan()
        Dim a As ExpressionEvaluator = New ExpressionEvaluator

        ' Registers the expression under a name. Evaluate then runs it on the object passed in as
        ' obj.
        a.Init("AplusBEvaluator", _
            "obj.result=obj.a+obj.b")
        Dim params = New Test()
        a.Evaluate(params)
        MsgBox(params.result)
    End Sub


#Region "Disposing State Maintaining Variables"

    ''' <summary>
    ''' The adapters are created with the class. setConnection later moves all of them onto the
    ''' shared connection.
    ''' </summary>
    Private ReadOnly lookupAdapter As New dsMSPTableAdapters.MSP_LOOKUPSTableAdapter
    Private ReadOnly projAdapter As New dsMSPTableAdapters.MSP_PROJECTSTableAdapter
    Private ReadOnly tasksAdapter As New MSP_TASKSTableAdapters.MSP_TASKSTableAdapter
    Private ReadOnly resAdapter As New dsMSPTableAdapters.MSP_RESOURCESTableAdapter
    Private ReadOnly assnAdapter As New MSP_ASSNTableAdapters. _
    MSP_ASSIGNMENTSTableAdapter
    Private ReadOnly tdAdapter As New dsMSPTableAdapters. _
    MSP_TIMEPHASED_DATATableAdapter
    Private ReadOnly sqlAssnAdapter As New MSP_ASSNTableAdapters. _
    MSP_ASSIGNMENTS_SQLTableAdapter
    Private ReadOnly storedProcAdapter As New dsMSPTableAdapters. _
    MSP_SP


#End Region

    ''' <summary>
    ''' The connection is disposed first and then cleared, so a later setConnection call builds a
    ''' new one.
    ''' </summary>
    Public Sub Dispose() Implements System.IDisposable.Dispose
        If _connTrs IsNot Nothing Then
            _connTrs.Dispose()
            _connTrs = Nothing
        End If
        If lookupAdapter IsNot Nothing Then lookupAdapter.Dispose()
        If projAdapter IsNot Nothing Then projAdapter.Dispose()
        If tasksAdapter IsNot Nothing Then tasksAdapter.Dispose()
        If resAdapter IsNot Nothing Then resAdapter.Dispose()
        If assnAdapter IsNot Nothing Then assnAdapter.Dispose()
        If tdAdapter IsNot Nothing Then tdAdapter.Dispose()
        If sqlAssnAdapter IsNot Nothing Then sqlAssnAdapter.Dispose()
        If storedProcAdapter IsNot Nothing Then storedProcAdapter.Dispose()

    End Sub

    ''' <summary>
    ''' With no active project, pj stays unset and no connection is opened.
    ''' </summary>
    Sub New()
        If PPInterop.application.ActiveProject IsNot Nothing Then
            Me.pj = PPInterop.application.ActiveProject
            Me.setConnection()
        End If
    End Sub

    Sub New(ByVal curPj As MSProject.Project)
        If curPj IsNot Nothing Then
            Me.pj = curPj
            Me.setConnection()
        End If
    End Sub

    Private Sub setConnection()
        ' An existing connection is reused. A new one is built from the common connection string
        ' only when none exists.
        If _connTrs Is Nothing Then
            _connTrs = New Data.SqlClient.SqlConnection(UltraXLS.CommonMisc.ConnectionStr)
        End If
        _connTrs.Open()
        Me.lookupAdapter.Connection = _connTrs
        Me.projAdapter.Connection = _connTrs
        Me.tasksAdapter.Connection = _connTrs
        Me.resAdapter.Connection = _connTrs
        Me.assnAdapter.Connection = _connTrs
        Me.tdAdapter.Connection = _connTrs
        Me.sqlAssnAdapter.Connection = _connTrs
        Me.storedProcAdapter.Connection = _connTrs
    End Sub

    Private PublishErrorCode As Integer = 0
End Class
