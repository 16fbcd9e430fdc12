''' <summary>
''' Shows one settings page at a time in tlpControl, chosen by the node picked in the tvSettings
''' tree. Each page is created on its first selection and kept in a field, so edits survive
''' switching between nodes. Apply copies values only from pages that were created (database,
''' processor, proxy) into CommonMisc. Save runs Apply, and Cancel calls Init, which drops every
''' cached page.
''' </summary>
Public Class SettingsControl
    Private _dbSettingsControl As DbSettings
    Private _prcSettingsControl As PrcSettings
    Private _proxyControl As ProxyControl
    Private _activationControl As ActivationControl
    Private _commonControl As CommonSettings

    Public Sub New()

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().

    End Sub

    ''' <summary>
    ''' Clearing the fields discards cached pages and any unapplied edits, so the next selection
    ''' builds fresh pages.
    ''' </summary>
    Public Sub Init()
        lProjectName.Text = My.Resources.Strings.ProjectName
        tvSettings.ExpandAll()
        _dbSettingsControl = Nothing
        _prcSettingsControl = Nothing
        _proxyControl = Nothing
        _activationControl = Nothing
        _commonControl = Nothing
        ' The True argument also searches nested nodes. First throws if no node is named nCommon.
        ' Selecting the node raises AfterSelect, which shows the common page.
        tvSettings.SelectedNode = tvSettings.Nodes.Find("nCommon", True).First
    End Sub

    Private Sub tvSettings_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles tvSettings.AfterSelect
        Select Case e.Node.Name
            Case "nDbSettings"
                If _dbSettingsControl Is Nothing Then
                    _dbSettingsControl = New DbSettings
                End If
                ChangeControl(_dbSettingsControl)
            Case "nPrcSettings"
                If _prcSettingsControl Is Nothing Then
                    _prcSettingsControl = New PrcSettings
                End If
                ' The path is refreshed from CommonMisc on every selection, not only on creation.
                ' Apply never reads it back.
                _prcSettingsControl.tbGlobalPath.Text = CommonMisc.ProcessorGlobalPath
                ChangeControl(_prcSettingsControl)
            Case "nProxy"
                If _proxyControl Is Nothing Then
                    _proxyControl = New ProxyControl
                End If
                ChangeControl(_proxyControl)
            Case "nLicense"
                If _activationControl Is Nothing Then
                    _activationControl = New ActivationControl
                End If
                ChangeControl(_activationControl)
            Case "nCommon"
                If _commonControl Is Nothing Then
                    _commonControl = New CommonSettings
                End If
                ChangeControl(_commonControl)
        End Select
    End Sub

    ''' <summary>
    ''' Clearing first keeps exactly one page in the panel. The removed page stays in its field and
    ''' can be shown again.
    ''' </summary>
    Private Sub ChangeControl(control As UserControl)
        tlpControl.Controls.Clear()
        tlpControl.Controls.Add(control)
        control.Dock = DockStyle.Fill

    End Sub

    Private Sub tsbApplay_Click(sender As Object, e As EventArgs) Handles tsbApplay.Click
        ' Pages never opened are Nothing, so their CommonMisc values stay as they were. For
        ' example, opening only the proxy page makes Apply just call its Save.
        If _dbSettingsControl IsNot Nothing Then
            CommonMisc.ConnectServer = _dbSettingsControl.tbServerName.Text
            CommonMisc.ConnectDb = _dbSettingsControl.tbDbName.Text
            CommonMisc.ConnectUser = _dbSettingsControl.tbUser.Text
            CommonMisc.ConnectPwd = _dbSettingsControl.tbPassword.Text
        End If
        If _prcSettingsControl IsNot Nothing Then
            CommonMisc.ProcessorName = _prcSettingsControl.tbProcName.Text
            ' Keep the current pool size if the thread count is empty or not numeric.
            Dim poolSize As Integer
            If Integer.TryParse(_prcSettingsControl.tbThCount.Text, poolSize) Then CommonMisc.ProcessorPool = poolSize
        End If
        If _proxyControl IsNot Nothing Then
            _proxyControl.Save()
        End If
    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        ' PerformClick runs the Apply handler, so Save does exactly what Apply does.
        tsbApplay.PerformClick()

    End Sub

    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        Init()
    End Sub
End Class
