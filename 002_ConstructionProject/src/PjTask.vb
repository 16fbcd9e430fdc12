''' <summary>Plan data a report's timescaled part shows (the schema's PlanDataType).</summary>
Public Enum PjTask As Integer
    Work = 0
    BaselineWork = 1
    Cost = 2
End Enum

''' <summary>PlanDataType as the usage parts read it; None (-1) when the schema sets none.</summary>
Public Enum CostTypePointer As Integer
    None = -1
    Work = PjTask.Work
    BaselineWork = PjTask.BaselineWork
    Cost = PjTask.Cost
End Enum
