Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary> Лимитированные затраты
        ''' </summary>
        Class LimitCost : Inherits Record
            ''' <summary> Вид лимитируемых затрат</summary>
            Public Name As String
            ''' <summary> Лимитированный процент</summary>
            Public Coeff As Double
            ''' <summary> Сумма затрат в счет лимита</summary>
            Public Cost As Double
            Public TotalCost As Double
            Friend Shared FieldNames() As String = _
            {"Код записи", "Наименование затрат", "Коэффициент", "Сумма затрат", "Сумма с учетом данного вида затрат"}
            ''' <summary>
            ''' Only the record-code column has a lookup; the name and the amounts are free values.
            ''' </summary>
            Friend Shared FieldAllowedValues() As FieldAllowedValues = New FieldAllowedValues() {New LineCodeValues}
            ''' <summary>
            ''' Filled through the Loader's Init(LimitCost, Object) overload when a loader is given.
            ''' </summary>
            Public Sub New(ByVal initializer As Loader, ByVal data As Object)
                MyBase.New(RecordType.LimitCost)
                If Not initializer Is Nothing Then initializer.Init(Me, data)
            End Sub
            Public Sub New()
                MyBase.New(RecordType.LimitCost)
            End Sub
            ''' <summary>
            ''' Unlike Coeff.Apply, this always overwrites the caller's variable with the scaled
            ''' amount and returns that same value. For example, SrcValue 5000 with Coeff 0.02
            ''' becomes 100, and a Coeff of 0 gives 0.
            ''' </summary>
            Public Function Apply(ByRef SrcValue As Double) As Double
                SrcValue = SrcValue * Me.Coeff
                Return SrcValue
            End Function
        End Class
    End Class
End Namespace
