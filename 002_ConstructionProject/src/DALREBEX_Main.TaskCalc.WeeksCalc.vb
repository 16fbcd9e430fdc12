' Splits an assignment's date range into three pieces: a leading partial week, whole
' Monday-aligned weeks, and any trailing days. It sends each piece to AssgCalc_Async with a day or
' week timescale, passing the flag and BS arguments through unchanged.
Imports MSPDI = Microsoft.ProjectServer.Client
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports excel = Microsoft.Office.Interop.Excel
Imports System.Security.Principal
Imports EPPlus = OfficeOpenXml
Imports System.Threading.Tasks

Partial Public NotInheritable Class DALREBEX_Main


    Partial Private Class TaskCalc
        Private Async Function WeeksTS_Calc_Async(Assg_ As MSProject.Assignment, start As Date, finish As Date, AssgF20 As Boolean, TskF14 As Boolean, TskF15 As Boolean, AssgF14 As Boolean, rfBS As BS, BS_NotUsed() As Boolean) As Task
            Try
                Dim start_ As Date = start
                Dim finish_ As Date = finish
                ' DayOfWeek numbers Sunday as 0 and Monday as 1, so a Monday start is already
                ' week-aligned and needs no leading piece.
                Dim st As Short = CShort(start_.DayOfWeek)
                If st = 1 Then
                Else
                    ' Runs to the following Sunday, e.g. a Wednesday (3) plus 4 days; a Sunday
                    ' start adds 0 and covers just that day.
                    Dim wFinst As Date = start_.AddDays(IIf(st = 0, 0, (7 - st)))
                    If wFinst > finish_ Then wFinst = finish_
                    Await AssgCalc_Async(Assg_, start_, wFinst, MSProject.PjTimescaleUnit.pjTimescaleDays, AssgF20, TskF14, TskF15, AssgF14, BS_NotUsed, rfBS)
                    ' The next piece begins on a Monday; if finish was clamped, start_ passes
                    ' finish_ and the later steps make no calls.
                    start_ = wFinst.AddDays(1)
                End If
                ' Counts whole weeks only: 17 days gives 2, so wF lands 14 days on and the last 3
                ' days go to the day-timescale call.
                Dim weeks_ As Integer = (finish_ - start_).Days \ 7
                Dim wF As Date
                wF = start_.AddDays(7 * weeks_)
                If (wF - start_).Days > 0 Then
                    Await AssgCalc_Async(Assg_, start_, wF, MSProject.PjTimescaleUnit.pjTimescaleWeeks, AssgF20, TskF14, TskF15, AssgF14, BS_NotUsed, rfBS)
                End If
                If (finish_ - wF).Days > 0 Then
                    Await AssgCalc_Async(Assg_, wF, finish_, MSProject.PjTimescaleUnit.pjTimescaleDays, AssgF20, TskF14, TskF15, AssgF14, BS_NotUsed, rfBS)
                End If
            Catch ex As Exception
                Throw
            End Try
            Await Task.Yield()
        End Function

    End Class

End Class
