''' <summary> Модуль прочие функции </summary>
Class TPOther : Inherits TPModule
    ''' <summary>
    ''' Display name of the module, in Russian like the other strings here.
    ''' </summary>
    Public Overrides ReadOnly Property Name As String
        Get
            Return "Настройки, обратная связь, журнал ошибок, прочее"
        End Get
    End Property
    ''' <summary> Подключение модуля </summary>
    Public Overrides Function Init() As Boolean
        ' Maps ribbon control IDs to handlers. Each registration passes the same two False flags;
        ' SM.LoadCFSetButtonClick and setCFAliasesClick are shared methods, the rest are instance
        ' handlers.
        CallbackRegistrator.RegisterCallback("TP_BTN_TPSETTINGS", New CallbackRegistrator.Callback(AddressOf SettingsButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_LOADCFSET", New CallbackRegistrator.Callback(AddressOf SM.LoadCFSetButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_SETCFALIASES", New CallbackRegistrator.Callback(AddressOf setCFAliasesClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_LOG", New CallbackRegistrator.Callback(AddressOf LogButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_CHANGEUSER", New CallbackRegistrator.Callback(AddressOf SelectUserButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_USERMANAGMENT", New CallbackRegistrator.Callback(AddressOf UserManagmentButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_FEEDBACK", New CallbackRegistrator.Callback(AddressOf FeedBackButtonClick), False, False)
        CallbackRegistrator.RegisterCallback("TP_BTN_RESERVEDFIELDS", New CallbackRegistrator.Callback(AddressOf ReservedFieldsButtonClick), False, False)
        Return True
    End Function
    ''' <summary> Обработка нажатия кнопки настроек расширния </summary>
    Private Sub SettingsButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        ' Errors from building or showing the form are reported through ShowExtError with an empty
        ' first argument instead of escaping the ribbon callback.
        Try
            ' Using disposes the settings form once the modal dialog closes.
            Using settingsForm As New SettingsMain()
                settingsForm.ShowDialog()
            End Using
        Catch ex As Exception : ShowExtError("", ex.ToString) : End Try
    End Sub
    ''' <summary> Обработка нажатия кнопки выбора пользователя </summary>
    Private Sub SelectUserButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim selectUser As New ChangeUser()
            selectUser.ShowDialog()
        Catch ex As Exception : ShowExtError("", ex.ToString) : End Try
    End Sub
    ''' <summary> Обработка нажатия кнопки управления пользователями </summary>
    Private Sub UserManagmentButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim um As New UserManagement()
            um.ShowDialog()
            ' Makes the ribbon query the user drop-down again, so changes made in the dialog
            ' appear in it.
            Ribbon.myRibbon.InvalidateControl("TP_DD_CHANGEUSER")
        Catch ex As Exception : ShowExtError("", ex.ToString) : End Try
    End Sub
    ''' <summary> Обработка нажатия кнопки формы обратной связи </summary>
    Private Sub FeedBackButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim fb As New FeedBack(False)
            fb.ShowDialog()
        Catch ex As Exception : ShowExtError("", ex.ToString) : End Try
    End Sub
    ''' <summary> Обработка нажатия кнопки "Журнал" </summary>
    Private Sub LogButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        ' Shown non-modally with Show, so the click handler returns while the log window stays
        ' open; no Try block surrounds it.
        Dim log As New GlobalLogView(Nothing, False)
        log.Show()
    End Sub
    Private Shared Sub setCFAliasesClick(cbDescr As CallbackRegistrator.CallbackDescr)
        ' A shared handler that ignores cbDescr and only forwards the call.
        SyneVik.SetCFAliases()
    End Sub
    ''' <summary> Обработчик нажатия кнопки формы зарезервированных полей и функций </summary>
    Private Sub ReservedFieldsButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            ' Opened modally, like the other forms here, with any exception passed to
            ' ShowExtError.
            Dim rf As New ReservedFieldsForm()
            rf.ShowDialog()
        Catch ex As Exception : ShowExtError("", ex.ToString) : End Try
    End Sub
End Class
