Partial Public NotInheritable Class MJ
    Partial Public Class ResAsgTimephasedData

        ''' <summary>
        ''' Spreads an assignment's timephased items (work or cost) over the report periods: for each
        ''' period, Current is the part of every item that falls into it (in proportion to time),
        ''' Cumulative the running total up to the period, and PeakUnits the largest per-day amount
        ''' of the items that touch it. Items are cut at finish when one is given. The result carries
        ''' the data type being read (curTsdType).
        ''' </summary>
        Private Function GetCachedTPHD(ByVal tphd As java.util.List, ByVal finish As java.util.Date) As AsgTSdata
            Dim result As New AsgTSdata With {
                .TStype = curTsdType,
                .AsgTSD = New Dictionary(Of net.sf.mpxj.DateRange, Dictionary(Of AsgTSdata.TSvalue, Double?))}
            Dim limit As Date? = JavaDateToDateTime(finish)
            Dim cumulative As Double = 0
            For k As Integer = 0 To periodArr.size - 1
                Dim period = CType(periodArr.get(k), net.sf.mpxj.DateRange)
                Dim ps As Date = JavaDateToDateTime(period.getStart).Value
                Dim pe As Date = JavaDateToDateTime(period.getEnd).Value
                Dim current As Double = 0
                Dim peak As Double = 0
                If tphd IsNot Nothing Then
                    For Each item As net.sf.mpxj.TimephasedItem In tphd
                        Dim s As Date? = JavaDateToDateTime(item.getStart)
                        Dim f As Date? = JavaDateToDateTime(item.getFinish)
                        If Not s.HasValue OrElse Not f.HasValue Then Continue For
                        If limit.HasValue AndAlso f.Value > limit.Value Then f = limit
                        Dim overlapStart As Date = If(s.Value > ps, s.Value, ps)
                        Dim overlapEnd As Date = If(f.Value < pe, f.Value, pe)
                        If overlapEnd <= overlapStart AndAlso Not (s.Value = f.Value AndAlso s.Value >= ps AndAlso s.Value < pe) Then Continue For
                        Dim amount As Double = GetTotalAmount(item.getTotalAmount)
                        Dim span As Double = (f.Value - s.Value).TotalMinutes
                        current += If(span > 0, amount * (overlapEnd - overlapStart).TotalMinutes / span, amount)
                        peak = Math.Max(peak, GetTotalAmount(item.getAmountPerDay))
                    Next
                End If
                cumulative += current
                result.AsgTSD.Add(period, New Dictionary(Of AsgTSdata.TSvalue, Double?) From {
                    {AsgTSdata.TSvalue.Current, current},
                    {AsgTSdata.TSvalue.Cumulative, cumulative},
                    {AsgTSdata.TSvalue.PeakUnits, peak}})
            Next
            Return result
        End Function
    End Class
End Class
