''' <summary>
''' Registers this module under the name "Server" and, on Init, binds five callback ids to click
''' handlers through CallbackRegistrator, returning True in every case. Publish first checks the PRO
''' license restrictions and stops if they fail. Sync runs a fixed sequence: fact and detail
''' synchronisation, then linking milestones to subprojects and updating the master for the active
''' project, and finally publishing. The resource manager handler only offers to save an active
''' project that has no path yet, and reports any exception through Misc.ShowExtError. The RM and PM
''' handlers each pass straight to the matching plan update in DBSynch.
''' </summary>
Friend Class UltraRibbon
  Inherits TPModule

  Private rb_PublishButton As Microsoft.Office.Core.CommandBarButton
  Private rb_SyncButton As Microsoft.Office.Core.CommandBarButton
  Private rb_RecalcPlanButton As Microsoft.Office.Core.CommandBarButton
  Private rb_ResourceManagerButton As Microsoft.Office.Core.CommandBarButton
  Private rb_RMButton As Microsoft.Office.Core.CommandBarButton
  Private rb_PMButton As Microsoft.Office.Core.CommandBarButton

  Friend Sub AddButtons(ByVal toolbar As ToolbarManager)

    ' Выполняет обновление мастер проекта (публикация)
    CallbackRegistrator.RegisterCallback("rb_Publish", AddressOf rb_Publish_Click, False, False)

    ' Выполняет обновление мастер проекта (публикация)
    CallbackRegistrator.RegisterCallback("rb_Sync", AddressOf rb_Sync_Click, False, False)

    CallbackRegistrator.RegisterCallback("rb_ResourceManager", AddressOf rb_ResourceManager_Click, False, False)


    ' Обновляет плановые трудозатраты
    CallbackRegistrator.RegisterCallback("rb_RM", AddressOf rb_RM_Click, False, False)

    ' Обновляет плановые трудозатраты
    CallbackRegistrator.RegisterCallback("rb_PM", AddressOf rb_PM_Click, False, False)

  End Sub

  Private Sub rb_Publish_Click(cbDescr As CallbackRegistrator.CallbackDescr)
    If Not LicenseRestrictions.CheckRestrictionsPRO(True) Then Return
    DBSynch.Publish()
  End Sub

  Private Shared Sub rb_RecalcPlan_Click(cbDescr As CallbackRegistrator.CallbackDescr)
    DBSynch.RecalcPlan()
  End Sub

  Private Sub rb_ResourceManager_Click(cbDescr As CallbackRegistrator.CallbackDescr)
    Try
      If PPInterop.application.ActiveProject.Path = "" Then
        If MsgBox("Перед этой операцией нужно сохранить проект. Сохранить?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
          PPInterop.application.FileSave()
        End If
      End If
    Catch ex As Exception
      Misc.ShowExtError(ex.Message, ex.ToString)
    End Try

  End Sub
  Private Sub rb_Sync_Click(cbDescr As CallbackRegistrator.CallbackDescr)
    DBSynch.Fact()
    DBSynch.Detal()
    Milestones.Inst.LinkToSubproject(PPInterop.application.ActiveProject)
    Milestones.Inst.UpdateMasterProject(PPInterop.application.ActiveProject)
    DBSynch.Publish()
  End Sub

  Private Sub rb_RM_Click(cbDescr As CallbackRegistrator.CallbackDescr)
    DBSynch.Update_RM_Plan()
  End Sub
  Private Sub rb_PM_Click(cbDescr As CallbackRegistrator.CallbackDescr)
    DBSynch.Update_PM_Plan()
  End Sub

  Public Overrides Function Init() As Boolean
    AddButtons(PPInterop.toolbar)
    Return True
  End Function

  Public Overrides ReadOnly Property Name As String
    Get
      Return "Server"
    End Get
  End Property
End Class
