Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary>
        ''' <para>
        ''' Запись коэффициентов
        ''' </para>
        ''' </summary>
        Class Coeff
            Inherits Record
            ''' <summary>Тип коэффициента (накладные и др.)</summary>
            Public CoeffType As CoeffType
            ''' <summary>к чему относится поправка</summary>
            Public CoeffApplyesTo As CoeffApplyesTo
            ''' <summary>признак используемого действия над коэффициентом</summary>
            Public CoeffOperator As CoeffOperator
            ''' <summary>Величина коэффициента </summary>
            Public Value As Double
            ''' <summary> Наименование </summary>
            Public Name As String
            ''' <summary>
            ''' Обоснование поправочного коэффициента </summary>
            Public Justification As String

            ''' <summary>
            ''' Column captions in record order: the record code first, then type, target, operator
            ''' and value. Name and Justification have no caption here.
            ''' </summary>
            Friend Shared FieldNames() As String = New String() {"Код записи", "Тип поправки", _
             "К чему относится поправка", "Действие", _
             "Значение поправочного коэффициента"}

            ''' <summary>
            ''' Aligned by position with FieldNames. The first four columns take their allowed codes
            ''' from the lookup classes below, and the free numeric value gets Nothing.
            ''' </summary>
            Friend Shared FieldAllowedValues() As FieldAllowedValues = New FieldAllowedValues() {New LineCodeValues, _
                                               New CoeffTypeValues, New CoeffApplyesToValues, New CoeffOperatorValues, Nothing}

            ''' <summary>
            ''' Passing Me makes the Loader choose its Init(Coeff, Object) overload, which fills the
            ''' fields from data. With a Nothing loader the record keeps default field values.
            ''' </summary>
            Public Sub New(ByVal initializer As Loader, ByVal data As Object)
                MyBase.New(RecordType.Coeff)
                If Not initializer Is Nothing Then initializer.Init(Me, data)
            End Sub
            ''' <summary>
            ''' Builds an empty coefficient record. Value starts at 0, which Apply treats as no
            ''' change.
            ''' </summary>
            Public Sub New()
                MyBase.New(RecordType.Coeff)
            End Sub
            ''' <summary>
            ''' Codes 5 to 9 are unused, and code 10 collects every other kind of coefficient.
            ''' </summary>
            Public Class CoeffTypeValues : Inherits FieldAllowedValues
                Public Sub New()
                    values.Add(0, "коэффициент учета инфляции (коэффициент пересчета сметных цен)")
                    values.Add(1, "коэффициент зимнего удорожания")
                    values.Add(2, "норматив накладных расходов")
                    values.Add(3, "норматив сметной прибыли")
                    values.Add(4, "коэффициент учета условий работ")
                    values.Add(10, "прочие коэффициенты")
                End Sub
            End Class
            ''' <summary>
            ''' Codes 0 to 5 name single cost or labour components, and 10 means direct costs as a
            ''' whole.
            ''' </summary>
            Public Class CoeffApplyesToValues : Inherits FieldAllowedValues
                Public Sub New()
                    values.Add(0, "заработная плата")
                    values.Add(1, "эксплуатация машин и механизмов")
                    values.Add(2, "стоимость материалов")
                    values.Add(3, "заработная плата механизаторов")
                    values.Add(4, "трудозатраты основных рабочих")
                    values.Add(5, "трудозатраты механизаторов")
                    values.Add(10, "прямые затраты")
                End Sub
            End Class
            ''' <summary>
            ''' Captions for the four operator codes that Apply handles.
            ''' </summary>
            Public Class CoeffOperatorValues : Inherits FieldAllowedValues
                Public Sub New()
                    values.Add(0, "умножение")
                    values.Add(1, "деление")
                    values.Add(2, "сложение")
                    values.Add(3, "вычитание")
                End Sub
            End Class

            ''' <summary>
            ''' Combines SrcValue with Value by CoeffOperator. When ApplyToBase is True, the result
            ''' is also written back into the caller's variable, so several coefficients can be
            ''' chained on one running total. Example: SrcValue 200 with Value 1.15 and
            ''' Multiplication gives 230.
            ''' </summary>
            Public Function Apply(ByRef SrcValue As Double, ByVal ApplyToBase As Boolean) As Double
                ' Stays 0 when CoeffOperator matches none of the four cases. An unknown operator
                ' therefore returns 0, and with ApplyToBase it also sets the base to 0.
                Apply = 0
                ' A zero Value passes the input through unchanged, which also keeps Dividing from
                ' dividing by zero.
                If Value = 0 Then
                    Apply = SrcValue
                Else
                    Select Case CoeffOperator
                        Case CoeffOperator.Multiplication : Apply = SrcValue * Value
                        Case CoeffOperator.Dividing : Apply = SrcValue / Value
                        Case CoeffOperator.Addition : Apply = SrcValue + Value
                        Case CoeffOperator.Subtraction : Apply = SrcValue - Value
                    End Select
                End If
                If ApplyToBase Then SrcValue = Apply
            End Function
        End Class
    End Class
End Namespace
