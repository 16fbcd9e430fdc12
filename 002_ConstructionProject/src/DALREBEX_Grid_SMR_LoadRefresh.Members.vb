Partial Public Class DALREBEX_Grid_SMR_LoadRefresh
    ''' <summary>Short name of a day, in the performance text "volume unit/day".</summary>
    Private Shared ReadOnly _dayid As String = DALREBEX_Constants.d
End Class
