Public Class CalcLogger
    Public Const DefaultTaskId As Short = -2

    Public Disable As Boolean
    Public modName As String = My.Resources.strings.GL_mod_rbm

    Private prevTaskId As Integer
    Private calcID As Object

#Region "Methods"
    Sub New()
        Init()
    End Sub

    Public Sub Init()
        ' Each Init takes a new calc ID, so CheckForErrors and the log window see only messages
        ' logged since then.
        calcID = GlobalLogger.Inst.GetNextCalcID
        Disable = False
    End Sub

    Public Sub Log(msgText As String, Optional taskId As Integer = -1, Optional msgType As GlobalLogger.Messages.LogLevel = GlobalLogger.Messages.LogLevel.Info,
                   Optional skipStack As Integer = 0, Optional msgSource As String = Nothing)
        If Disable Then Return
        Dim msg = GlobalLogger.Log(msgText, , msgType, IIf(msgSource Is Nothing, modName, msgSource))
        ' The +1 skips this method's own frame, so the stored source is the caller.
        msg.StoreSource(skipStack + 1)
        msg.CalcID = calcID
        If taskId <> -1 Then
            ' DefaultTaskId reuses the last explicit id: Log("a", 5) then Log("b", DefaultTaskId)
            ' both give ObjID "5"; before any id it gives 0.
            If taskId = DefaultTaskId Then taskId = prevTaskId
            prevTaskId = taskId
            msg.ObjID = taskId.ToString()
        End If
    End Sub

    Public Sub Save()
        GlobalLogger.Save()
    End Sub

    Public Function PrepareLogWindow() As GlobalLogView
        Return New GlobalLogView() With {.CalcIDFilter = calcID, .showModuleSelector = False}
    End Function

    Public Function CheckForErrors() As Boolean
        Dim listErrors = GlobalLogger.Inst.FilteredItems(, GlobalLogger.Messages.LogLevel.Err, , calcID)
        ' One error is shown directly, and several open the filtered log window. Returns True
        ' whenever any error exists.
        If listErrors.Count = 0 Then Return False
        If listErrors.Count = 1 Then
            MsgBox(listErrors(0).Text)
        Else
            MsgBox("При выполнении операции произошли серьезные ошибки. Вам нужно изучить журнал расчета")
            PrepareLogWindow().Show()
        End If
        Return True
    End Function

#End Region
End Class
