''' <summary>
''' Maps control ids to command descriptors and runs a command only after its connection and project
''' requirements pass.
''' </summary>
Friend Class CallbackRegistrator

    'Флаг того, рисовать ли сразу Ribbon (во время загрузки панелей?)
    Friend Shared Ribbon As Boolean = False

    ' callbacks - словарь, ключ - идентификатор элемента управления, значение - дескриптор команды
    Private Shared callbacks As New Dictionary(Of String, CallbackDescr)

    ' тип делегата обработчика команды
    Public Delegate Sub Callback(cbDescr As CallbackDescr)

    Public Class CallbackDescr
        ' идентификатор
        Public id As String
        ' делегат обработчика команды
        Public Callback As Callback
        ' необходимость наличия подключения к БД
        Public NeedDBConnection As Boolean
        ' необходимость наличия активного проекта
        Public NeedOpenProject As Boolean
        ' ссылка на элемент окна (используется для обработки нажатий на элемент окна)
        Public ctrl As Microsoft.Office.Core.CommandBarButton = Nothing
        ' флаг, нужно ли прерывать команду нажатия на элемент окна
        Public cancel As Boolean = False

        ' конструктор
        Public Sub New(id As String, Callback As Callback, Optional NeedDBConnection As Boolean = False, Optional NeedOpenProject As Boolean = False)
            Me.id = id
            Me.Callback = Callback
            Me.NeedDBConnection = NeedDBConnection
            Me.NeedOpenProject = NeedOpenProject
        End Sub
    End Class

    ' функция регистрации дескриптора команды
    Friend Shared Sub RegisterCallback(cbDescr As CallbackDescr)
        ' Dictionary.Add throws ArgumentException on a duplicate id, so each id registers once.
        ' Tag is written only if ctrl is set before this call.
        callbacks.Add(cbDescr.id, cbDescr)
        If cbDescr.ctrl IsNot Nothing Then
            cbDescr.ctrl.Tag = cbDescr.id
        End If
    End Sub

    ' регистрация команды по идентификатору: строит дескриптор и возвращает его
    Friend Shared Function RegisterCallback(id As String, Callback As Callback, Optional NeedDBConnection As Boolean = False, Optional NeedOpenProject As Boolean = False) As CallbackDescr
        Dim cbDescr As New CallbackDescr(id, Callback, NeedDBConnection, NeedOpenProject)
        RegisterCallback(cbDescr)
        Return cbDescr
    End Function

    ' обработчик нажатий на элемент управления
    Private Shared Sub CommandBarButtonHandler(ctrl As Microsoft.Office.Core.CommandBarButton, ByRef cancel As Boolean)
        Dim id As String
        ' The Tag written at registration is the key back into callbacks.
        id = ctrl.Tag
        CallbackRegistrator.OnAction(id)
        ' Read after the command ran, so a callback can set cancel to stop the button's default
        ' action.
        If id IsNot Nothing AndAlso callbacks.ContainsKey(id) Then cancel = callbacks(id).cancel
    End Sub

    ' вызывается, когда надо обработать событие по коду команды
    Friend Shared Sub OnAction(id As String)
        Try
            If callbacks.ContainsKey(id) Then
                Dim cbDescr As CallbackDescr = callbacks(id)

                If cbDescr.NeedDBConnection AndAlso UltraXLS.CommonMisc.db Is Nothing Then
                    MsgBox(My.Resources.messages.ULTRA_NoDBConnection)
                    Exit Sub
                End If
                ' Runs only after the db check above, so compatibility is never checked without a
                ' connection.
                If cbDescr.NeedDBConnection AndAlso Not DBVersion.IsDBCompatible() Then
                    MsgBox(DBVersion.ErrorText())
                    Exit Sub
                End If

                If cbDescr.NeedOpenProject AndAlso PPInterop.application.ActiveProject Is Nothing Then
                    MsgBox(My.Resources.messages.ULTRA_no_opened_project)
                    Exit Sub
                End If
                cbDescr.Callback(cbDescr)
            Else
                ' An unregistered id shows only the id itself.
                MsgBox(id)
            End If
        Catch ex As CancelExecutionException
            MsgBox(ex.Message)
        Catch ex As Exception
            ShowExtError(ex.Message, ex.ToString)
        End Try

    End Sub

End Class
