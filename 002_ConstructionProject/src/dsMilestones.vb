Partial Class dsMilestones
    Partial Public Class Milestone_GetByMasterProjCodeDataTable

    End Class

End Class
