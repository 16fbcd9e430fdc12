Imports Microsoft.Office.Interop

''' <summary>
''' One cell of the resource rows of a report: the sum over a period of a resource's timescaled
''' data (one resource by unique id, or every resource of a group). The differential read gives
''' the income group's sum less the cost group's sum, keeping both parts. Work is given in hours.
''' </summary>
Public MustInherit Class ResTimescaledValue
    Public Value As Double
    Public IncomeValue As Double
    Public CostValue As Double
    Public IsBalanceValue As Boolean = False

    Private Shared Function Sum(ByVal resources As List(Of MSProject.Resource), ByVal match As Func(Of MSProject.Resource, Boolean), ByVal start As Date, ByVal finish As Date,
                                ByVal dimension As MSProject.PjTimescaleUnit, ByVal dataType As Integer) As Double
        Dim data As MSProject.PjResourceTimescaledData = CType(dataType, MSProject.PjResourceTimescaledData)
        Dim total As Double = 0
        If resources Is Nothing Then Return total
        For Each r As MSProject.Resource In resources
            If r Is Nothing OrElse Not match(r) Then Continue For
            Dim perResource As Double = 0
            For Each v As MSProject.TimeScaleValue In r.TimeScaleData(start, finish, data, dimension, 1)
                If IsNumeric(v.Value) Then perResource += CDbl(v.Value)
            Next
            If r.Type = MSProject.PjResourceTypes.pjResourceTypeWork Then perResource /= 60
            total += perResource
        Next
        Return total
    End Function

    Public Sub ReadResValue(ByVal resources As List(Of MSProject.Resource), ByVal resUid As Integer, ByVal start As Date, ByVal finish As Date,
                            ByVal dimension As MSProject.PjTimescaleUnit, ByVal dataType As Integer)
        Value = Sum(resources, Function(r) r.UniqueID = resUid, start, finish, dimension, dataType)
    End Sub

    Public Sub ReadGroupValue(ByVal resources As List(Of MSProject.Resource), ByVal groupName As String, ByVal start As Date, ByVal finish As Date,
                              ByVal dimension As MSProject.PjTimescaleUnit, ByVal dataType As Integer)
        Value = Sum(resources, Function(r) r.Group = groupName, start, finish, dimension, dataType)
    End Sub

    Public Sub ReadDifferentialValue(ByVal resources As List(Of MSProject.Resource), ByVal groupName As String, ByVal incomeGroupName As String, ByVal start As Date, ByVal finish As Date,
                                     ByVal dimension As MSProject.PjTimescaleUnit, ByVal dataType As Integer)
        IncomeValue = Sum(resources, Function(r) r.Group = incomeGroupName, start, finish, dimension, dataType)
        CostValue = Sum(resources, Function(r) r.Group = groupName, start, finish, dimension, dataType)
        Value = IncomeValue - CostValue
        IsBalanceValue = True
    End Sub
End Class
