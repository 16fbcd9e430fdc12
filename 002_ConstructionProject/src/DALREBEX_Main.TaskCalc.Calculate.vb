Imports System.Threading
Imports Microsoft.VisualBasic.ApplicationServices
Imports OfficeOpenXml
Imports ProjectServerServices


Partial Public NotInheritable Class DALREBEX_Main
    Partial Private Class TaskCalc

        Partial Private Structure BS
            Public Property BS7_FACT_Rate As Double
            Public Property BS8_PLAN_Value As Double
            Public Property BS8_PLAN_IN_Rate As Double
            Public Property BS9_ACT_Value As Double
            Public Property BS9_ACT_Rate As Double
            Public Property BS10_PAID_Value As Double
            Public Property BS10_PAID_Rate As Double

            Public Property _SumWork As Double
            Public Property _SumActualWork As Double

        End Structure

        'Thách thức lớn nhất là số lượng công việc khổng lồ, nhiều tính toán
        'Tối ưu bằng cách chia nhỏ công việc và thực hiện song song
        'Dùng song song sẽ phải thread-safe, sẽ phải đồng bộ hóa dữ liệu giữa nhiều luồng
        'Thread-safe bằng Lock sẽ chậm hơn do hàng tá luồng sẽ phải đợi nhau
        'Thread-safe bằng async/await có thể sẽ không nhanh, nhưng chắc chắn đỡ phí tài nguyên



        Public Async Function Calculate() As Task
            Try
                Dim Tasks = New List(Of Task)

                Dim SharedCounter = ALLcpTasks.Count



                ' The Byte index limits the worker count to 1 through 255. A MaxThreadAllowed
                ' below 1 starts no worker.
                For index As Byte = 1 To MaxThreadAllowed
                    ' Each iteration copies the index, so every worker keeps its own number from 1
                    ' to MaxThreadAllowed.
                    Dim Counter = index
                    Tasks.Add(Task.Factory.StartNew(
                        Async Function()

                        End Function))
                Next

                ' Calculate returns only after every task in the list has completed.
                Await Task.WhenAll(Tasks)
                Tasks.Clear()
            Catch ex As Exception
                Throw
            End Try

        End Function
    End Class
End Class
