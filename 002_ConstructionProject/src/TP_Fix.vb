' Adds two buttons to the Project application: a database integrity check and a subproject-link
' repair. Init builds the "TP System" toolbar and wires both buttons to their click handlers. The
' integrity check loads flagged projects from the draft database into the IntegrityCheck dialog.
' It then runs a repair command for each project left checked. The link repair compares each
' task's Subproject value with the external project name stored on the server, lists the
' mismatches and, if the user confirms, rewrites them.
Imports System.Data.SqlClient

Imports Microsoft.Office.Tools.Common
Imports mdim = Microsoft.Office.Interop.MSProject

Friend Class TP_Fix
    Inherits TPModule
    Friend WithEvents ApplicationEvents As Microsoft.Office.Interop.MSProject.Application = PPInterop.application

    Private integrityСheckButton As Microsoft.Office.Core.CommandBarButton
    ''' <summary>
    ''' Set only by Init, which creates both buttons on it, so neither click handler can fire before
    ''' Init has run.
    ''' </summary>
    Private TPSysCommandBar As ToolbarManager
    Private repairSubprojLinksButton As Microsoft.Office.Core.CommandBarButton

    '########################################################################
    Private Sub IntegrityСheckButtonClick(ByVal ctrl As Microsoft.Office.Core.CommandBarButton, ByRef cancel As Boolean)
        Dim conn As SqlConnection = Nothing
        Dim dbCmd As SqlCommand
        Dim rdr As SqlDataReader = Nothing
        Dim SQL_SELECT_CORRUPTED_PROJECTS As String
        Dim SQL_FIX_CORRUPTED_PROJECTS As String

        Try
            ' An empty server setting stops the check before any SQL text is built or any
            ' connection is attempted.
            If UltraXLS.CommonMisc.ConnectServer = String.Empty Then
                MsgBox(My.Resources.messages.Check_SQL_settings)
                Exit Sub
            End If

            '------------------------
            Dim _temp As String

            ' Each character of the configured text is shifted down by one code point to form the
            ' query, so an empty setting yields an empty query.
            _temp = (Configs.SelectCorruptedProjects)
            SQL_SELECT_CORRUPTED_PROJECTS = ""
            For Each _chr As Char In _temp
                SQL_SELECT_CORRUPTED_PROJECTS = SQL_SELECT_CORRUPTED_PROJECTS + Chr(Asc(_chr) - 1)
            Next

            ' The repair command is formed with the same one-code-point shift; later it is run
            ' once per checked project through its @PROJ_UID parameter.
            _temp = (Configs.FixCorruptedProjects)
            SQL_FIX_CORRUPTED_PROJECTS = ""
            For Each _chr As Char In _temp
                SQL_FIX_CORRUPTED_PROJECTS = SQL_FIX_CORRUPTED_PROJECTS + Chr(Asc(_chr) - 1)
            Next
            '------------------------------

            Dim checkDialog = New IntegrityCheck()

            ' Connects with Windows integrated security to the SM.MSPDB_Draft catalog; if Open
            ' fails on a bad server or a refused login, control goes straight to the Catch.
            Dim connectionStringBuilder As Sqlclient.SqlConnectionStringBuilder = New Sqlclient.SqlConnectionStringBuilder
            connectionStringBuilder("Server") = UltraXLS.CommonMisc.ConnectServer
            connectionStringBuilder("Initial Catalog") = SM.MSPDB_Draft
            connectionStringBuilder.IntegratedSecurity = True
            conn = New Sqlclient.SqlConnection(connectionStringBuilder.ConnectionString)
            conn.Open()

            Using (conn)
                dbCmd = Misc.BeginEncryptedCall(SQL_SELECT_CORRUPTED_PROJECTS, conn)
                rdr = dbCmd.ExecuteReader()
                ' Each row becomes a pre-checked top-level node whose key is the PROJ_UID text,
                ' which the repair loop turns back into a Guid; the label gets the error suffix
                ' with code 041.
                While rdr.Read()
                    checkDialog.corruptedProjects.Nodes.Add(rdr("PROJ_UID").ToString(), rdr("PROJ_NAME").ToString() & " (" & My.Resources.strings.LAB_ERROR & " 041)").Checked = True
                End While
                ' The reader has to be closed before the same connection can run the repair
                ' command.
                rdr.Close()
                Misc.EndEncryptedCall(conn)

                ' The dialog opens only if at least one row came back, and nothing changes until
                ' the user clicks OK and answers Yes to the backup warning.
                If checkDialog.corruptedProjects.Nodes.Count = 0 Then
                    MsgBox(My.Resources.messages.No_corrupted_projects)
                ElseIf checkDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    If MsgBox(My.Resources.messages.Backup_PS_databases, Microsoft.VisualBasic.MsgBoxStyle.Exclamation Or Microsoft.VisualBasic.MsgBoxStyle.YesNo) = Microsoft.VisualBasic.MsgBoxResult.Yes Then

                        dbCmd = Misc.BeginEncryptedCall(SQL_FIX_CORRUPTED_PROJECTS, conn)
                        ' The parameter is added once and reused: each checked node only replaces
                        ' its value before the command runs.
                        dbCmd.Parameters.Add("@PROJ_UID", SqlDbType.UniqueIdentifier)

                        For Each oProjectNode As TreeNode In checkDialog.corruptedProjects.Nodes
                            If oProjectNode.Checked Then
                                ' New Guid throws if a node key is not GUID text; the Catch then
                                ' reports the error, any nodes after it are not repaired, and this
                                ' method does not roll back the executions already done.
                                dbCmd.Parameters("@PROJ_UID").Value = New Guid(oProjectNode.Name)
                                dbCmd.ExecuteNonQuery()
                            End If
                        Next

                        Misc.EndEncryptedCall(conn)
                    End If
                End If
            End Using
            conn.Close()
        Catch ex As Exception
            ' The cleanup follows the normal order: close the reader, then try to end the call,
            ' ignoring any failure there so that the connection still gets closed.
            If rdr IsNot Nothing AndAlso Not rdr.IsClosed Then rdr.Close()

            If conn IsNot Nothing AndAlso conn.State = ConnectionState.Open Then
                Try
                    Misc.EndEncryptedCall(conn)
                Catch ex1 As Exception
                End Try
                conn.Close()
            End If

            ' A login failure is recognised by its message text and shown as a permissions notice;
            ' every other error goes to the extended error display.
            If ex.ToString().Contains("Login failed for user") Then
                MsgBox(My.Resources.messages.You_have_no_permissions_for_this_action_Call_administrator)
            Else
                Misc.ShowExtError("", ex.ToString())
            End If
        End Try
    End Sub

    Private Sub RepairSubprojLinksButtonClick(ByVal ctrl As Microsoft.Office.Core.CommandBarButton, ByRef cancel As Boolean)

        ' Nothing happens without an active project or when its Type converts to 0.
        If PPInterop.application.ActiveProject Is Nothing OrElse CInt(PPInterop.application.ActiveProject.Type) = 0 Then Exit Sub

        ' An empty PSI server address means the server data below cannot be read, so the user is
        ' told and the method returns.
        If psiinterop.PSI.PROJECT_SERVER_URI = String.Empty Then
            MsgBox(My.Resources.messages.MSP_connection_necessary_for_this_action)
            Exit Sub
        End If

        Try
            ' The active project's server GUID keys both the dataset read and every task-row
            ' lookup.
            Dim _projId As Guid = New Guid(PPInterop.application.ActiveProject.GetServerProjectGuid())
            Dim _subprjValue As String = String.Empty
            Dim _dsProject As psiinterop.ProjectWS.ProjectDataSet = psiinterop.PSI.ProjectSvc.ReadProjectEntities(_projId, 2, psiinterop.ProjectWS.DataStoreEnum.WorkingStore)
            Dim _fixDict As New Dictionary(Of String, String)
            Dim _fixMsg As String = ""

            ' Only tasks whose Project equals the active project's name are checked, so tasks
            ' shown from other projects are skipped, in this pass and in the fix pass alike.
            For Each _mPrjTsk As mdim.Task In PPInterop.application.ActiveProject.Tasks
                If _mPrjTsk.Project = PPInterop.application.ActiveProject.Name Then
                    Dim _psPrjTsk As psiinterop.ProjectWS.ProjectDataSet.TaskRow = _dsProject.Task.FindByTASK_UIDPROJ_UID(
                                                New Guid(_mPrjTsk.Guid), _projId)
                    ' Tasks missing from the server dataset are skipped silently.
                    If _psPrjTsk Is Nothing Then Continue For

                    ' If the server has no external project but the local Subproject is set, the
                    ' task is only reported; it never enters the fix dictionary, so it is never
                    ' changed.
                    If _psPrjTsk.IsTASK_EXT_PROJ_UIDNull Then
                        If _mPrjTsk.Subproject <> "" Then _fixMsg = String.Format(My.Resources.messages.TP_Fix_notSubproj,
                                                            _fixMsg, _mPrjTsk.Name, Chr(13), _mPrjTsk.Subproject)
                        Continue For
                    Else
                        Dim _prjIdInner As Guid = _psPrjTsk.TASK_EXT_PROJ_UID
                        ' The link the server's external project gives: "<>\" and its name.
                        _subprjValue = "<>\" & psiinterop.PSI.ProjectSvc.ReadProjectEntities(_prjIdInner, 1, psiinterop.ProjectWS.DataStoreEnum.WorkingStore).Project(0).PROJ_NAME
                        ' Example: local "<>\Old" against server name "New" gives "<>\New"; the
                        ' two differ, so the task is queued and listed with its old and new
                        ' values, each indented three spaces on its own line.
                        If _mPrjTsk.Subproject <> _subprjValue Then
                            _fixDict.Add(_mPrjTsk.Guid, _subprjValue)
                            _fixMsg = String.Format("{0}{1}{2}   {3}{2}   {4}{2}", _fixMsg, _mPrjTsk.Name,
                                                Chr(13), _mPrjTsk.Subproject, _subprjValue)
                        End If
                    End If
                End If
            Next

            ' The report is shown even when the text is empty.
            ixlemex.Misc.ShowErrorDialog(_fixMsg)

            If _fixDict.Count > 0 Then
                If MsgBox(My.Resources.strings.ToFix, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    For Each _mPrjTsk As mdim.Task In PPInterop.application.ActiveProject.Tasks
                        ' The second pass keeps the same project-name filter and matches tasks by
                        ' Guid to write the server-derived link.
                        If _mPrjTsk.Project = PPInterop.application.ActiveProject.Name AndAlso _fixDict.ContainsKey(_mPrjTsk.Guid) Then _mPrjTsk.Subproject = _fixDict(_mPrjTsk.Guid)
                    Next
                End If
            Else
                MsgBox(My.Resources.messages.All_subprojects_links_correct)
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
        End Try

    End Sub

#Region "Interface implementation"

    Friend Sub New()
    End Sub

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "TP_Fix"
        End Get
    End Property

    ''' <summary>Puts the integrity check and the subproject-link repair on the "TP System" toolbar.</summary>
    Public Overrides Function Init() As Boolean
        ' The toolbar is created here, and each button's Click is bound to its handler right after
        ' the button is added.
        TPSysCommandBar = New ToolbarManager(PPInterop.application, "TP System")
        integrityСheckButton = TPSysCommandBar.AddButton("TP_BTN_INTEGRITYCHECK")
        AddHandler integrityСheckButton.Click, AddressOf IntegrityСheckButtonClick
        repairSubprojLinksButton = TPSysCommandBar.AddButton("TP_BTN_REPAIRSUBPROJLINKS")
        AddHandler repairSubprojLinksButton.Click, AddressOf RepairSubprojLinksButtonClick
        TPSysCommandBar.Show()
        Return True
    End Function

#End Region
End Class
