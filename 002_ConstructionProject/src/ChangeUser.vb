Public Class ChangeUser

#Region "Переменные"    
    ''' <summary>
    ''' Built when the form is created, so it uses SM.SharedLocalSettingsPath as it is at that
    ''' moment and does not follow later changes.
    ''' </summary>
    Dim storagePath As String = SM.SharedLocalSettingsPath + IO.Path.DirectorySeparatorChar + "Users.xml"
#End Region

#Region "Приватные процедуры и функции"
    ''' <summary>
    ''' Загрузка всех доступных пользователей для выбора
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadUsers()
        ' If the file is missing, the list stays empty and the table keeps the schema set in the
        ' designer.
        If IO.File.Exists(storagePath) Then
            usersTable.ReadXml(storagePath)
        End If
    End Sub

    ''' <summary>
    ''' Сохранение информации о доступных пользователях в конфигурационный файл
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveUsers()
        ' Where the constraints wait for the save (Mono), the rows left wholly empty go first.
        If Not usersDataSet.EnforceConstraints Then
            For Each row As DataRow In usersTable.Select("userName IS NULL AND settingsPath IS NULL")
                row.Delete()
            Next
            usersDataSet.EnforceConstraints = True
        End If
        ' Commits pending grid edits so the written file matches what the grid shows.
        usersTable.AcceptChanges()
        ' Overwrites the whole file with the current list each time.
        usersTable.WriteXml(storagePath)
    End Sub

    ''' <summary>
    ''' Выбор нового пользователя
    ''' </summary>
    ''' <param name="userName">Логин пользователя</param>
    ''' <param name="settingsFolder">Рабочая папка пользователя</param>
    ''' <remarks></remarks>
    Private Sub SelectUser(ByVal userName As String, ByVal settingsFolder As String)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "settingsFolder", settingsFolder)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "selectedUserName", userName)
        ' The store reloads only after both registry values are written.
        SM.usersSettingsStoreManager.Load()
    End Sub

    ''' <summary>
    ''' Обработка выбора пользователя
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectUser()
        If usersGridView.CurrentRow Is Nothing Then
            MsgBox(My.Resources.messages.UserNotSelect)
        Else
            ' A row with no settings path changes nothing, yet the dialog still closes with OK.
            If usersGridView.CurrentRow.Cells("SettingsPathDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
                SelectUser(usersGridView.CurrentRow.Cells("UserNameDataGridViewTextBoxColumn").Value, usersGridView.CurrentRow.Cells("SettingsPathDataGridViewTextBoxColumn").Value)
            End If
        End If
    End Sub
#End Region

#Region "Обработчики событий"
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' The list is saved before selecting, so users added in this dialog reach the file even
        ' when no row is selected.
        Try
            SaveUsers()
        Catch ex As ConstraintException
            ' Where the constraints wait for the save (Mono), a row they refuse (a login twice, a
            ' row without one) carries their message: it is shown and the dialog stays open to
            ' correct it; the messages are cleared so the next save gives its own.
            MsgBox(usersTable.GetErrors()(0).RowError)
            For Each row As DataRow In usersTable.GetErrors() : row.ClearErrors() : Next
            Exit Sub
        End Try
        SelectUser()
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ChangeUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono's grid adds its new row to the list before a name is typed, which the users'
        ' constraints refuse: there the list keeps an empty row of its own to type a user into, and
        ' the constraints are checked when the list is saved.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            usersDataSet.EnforceConstraints = False
            usersGridView.AllowUserToAddRows = False
            KeepEmptyRow()
        End If
    End Sub

    Private Sub usersGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles usersGridView.CellValueChanged
        ' Once the empty row is typed into, another one takes its place (after the grid's commit).
        If Not usersDataSet.EnforceConstraints Then BeginInvoke(New MethodInvoker(AddressOf KeepEmptyRow))
    End Sub

    ''' <summary>Adds an empty row to type a new user into, unless the list has one.</summary>
    Private Sub KeepEmptyRow()
        If usersTable.Select("userName IS NULL AND settingsPath IS NULL").Length = 0 Then usersTable.Rows.Add()
    End Sub

#End Region

#Region "Конструктор"    
    Public Sub New()

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()
        ' Loaded in the constructor so the public index methods work without the form ever being
        ' shown.
        LoadUsers()
    End Sub
#End Region

#Region "Public методы"
    Public Function GetUsersCount() As Integer
        ' One extra slot for the "create new" entry. For example, 3 stored users give 4, and index
        ' 3 is "<Create new>".
        Return usersTable.Rows.Count + 1 'Последняя строка - это добавление нового пользователя
    End Function

    Public Function GetUserName(ByVal idx As Integer) As String
        ' Any index at or past the stored row count is treated as the "create new" entry.
        If idx < usersTable.Rows.Count Then
            Return usersTable.Rows(idx)("userName")
        Else
            Return "<Create new>"
        End If
    End Function

    ''' <summary>
    ''' Выбор пользователя
    ''' </summary>
    ''' <param name="idx">Индекс выбранного пользователя</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectUser(ByVal idx As Integer)
        ' Returns True only when a stored user was applied. The new-user path returns False
        ' whatever the dialog result.
        If idx < usersTable.Rows.Count Then
            Dim row As DataRow = usersTable.Rows(idx)
            SelectUser(row("userName"), row("settingsPath"))
            Return True
        Else
            'Добавление нового пользователя и рабочей папки
            Me.ShowDialog()
            Return False
        End If
    End Function

    ''' <summary>
    ''' Получение индекса выбранного пользователя
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSelectedItemIndex() As Integer
        Dim userName As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "selectedUserName", Nothing)
        If userName IsNot Nothing Then
            Dim un As String = CType(userName, String)
            ' Find searches the userName primary key.
            Dim row As DataRow = usersTable.Rows.Find(un)

            If (row IsNot Nothing) Then
                Return usersTable.Rows.IndexOf(row)
            End If
        End If

        ' -1 means no name is stored, or the stored name is no longer in the list.
        Return -1
    End Function

#End Region
End Class
