''' <summary>Plan data a report's timescaled part shows (the schema's PlanDataType, saved and read as its number).</summary>
Public NotInheritable Class PjTask
    Public Const Work As Integer = 0
    Public Const BaselineWork As Integer = 1
    Public Const Cost As Integer = 2
End Class

''' <summary>PlanDataType as the usage parts read it; None (-1) when the schema sets none.</summary>
Public Enum CostTypePointer As Integer
    None = -1
    Work = PjTask.Work
    BaselineWork = PjTask.BaselineWork
    Cost = PjTask.Cost
End Enum
