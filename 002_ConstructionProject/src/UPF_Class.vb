''' <summary>
''' Holds plan and fact figures for one smeta position. Each UpfPosition holds UpfResource entries
''' with full plan/fact totals, and each of those holds per-period UpfValue rows.
''' </summary>
<Serializable()> _
Public Class UpfPosition

    Public Property SmetaId As Integer
    Public Property PositionId As Integer
    Public Property ResourceList As New List(Of UpfResource)

End Class

Public Class UpfResource

    Public Property ResourceCode As String
    Public Property FullPlan As Double
    Public Property FullFact As Double
    Public Property ValueList As New List(Of UpfValue)

End Class

<Serializable()> _
Public Class UpfValue

    Public Property PeriodDate As Date
    Public Property Plan As Double
    Public Property Fact As Double

End Class
