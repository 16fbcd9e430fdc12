' Splits one resource's assignment values on a task into per-period amounts for the EpReport
' class, reading Project timescaled data over each period. GetValByDestribFo_ chooses a rule by
' field name and uses a ByRef accumulator that carries what earlier periods already received. That
' accumulator turns cumulative fields into increments and lets the period ending on the task's
' finish day take the remainder against the assignment total. The caller should therefore pass one
' assignment's periods in date order with the same accumulator. GetAsnTSFieldValue sums cached
' assignment timescaled values inside a date window.
Imports ConstructionProject.PPInterop
Imports Microsoft.Office.Interop.MSProject

Imports MSProj = Microsoft.Office.Interop.MSProject
Imports ConstructionProject.AssignmentHelper
Imports System.Windows.Forms

Imports TaskStatus = System.Threading.Tasks.TaskStatus

Partial Public Class EpReport

    ''' <summary>
    ''' Returns fName's value for res's assignment on t within gp (Key = start, Value = finish), or
    ''' Nothing when no figure applies; distribAccumVal is read and updated so repeated calls over
    ''' successive periods add up to the assignment total.
    ''' </summary>
    Private Function GetValByDestribFo_(ByVal fName As String, ByVal res As MSProj.Resource, ByVal t As MSProj.Task, ByVal gp As KeyValuePair(Of Date, Date), ByRef distribAccumVal As Double) As Object
        GetValByDestribFo_ = Nothing
        Dim val As Object = Nothing
        Dim ecdi = GetNumField(fName)
        Dim stSwap As Date = gp.Key
        Dim fnSwap As Date = gp.Value
        Dim isNumFld = fName.IndexOf("Number", StringComparison.Ordinal) = 0
        ' Both dates left at the Date default means no period was given, so the whole project span
        ' is used.
        If stSwap = Nothing And fnSwap = Nothing Then
            stSwap = application.ActiveProject.ProjectStart
            fnSwap = application.ActiveProject.ProjectFinish
        End If

        Try


            Dim asn = GetAssnByRes(t, res)
            If fName.Equals("RemainingWork") Then
                ' Start and end are both 23:59 on the finish day, so each call returns the single
                ' slot holding the cumulative figures at the end of the period.
                Dim asnTsdCw = asn.TimeScaleData(fnSwap.Date.AddMinutes(1439), fnSwap.Date.AddMinutes(1439), PjAssignmentTimescaledData.pjAssignmentTimescaledCumulativeWork, TsUnits)
                Dim asnTsdCaw = asn.TimeScaleData(fnSwap.Date.AddMinutes(1439), fnSwap.Date.AddMinutes(1439), PjAssignmentTimescaledData.pjAssignmentTimescaledCumulativeActualWork, TsUnits)
                val = Nothing
                Dim d = DValOrNothing(asnTsdCw(1).Value)
                Dim ad = DValOrNothing(asnTsdCaw(1).Value)
                If d IsNot Nothing Then
                    If ad IsNot Nothing Then
                        ' Remaining work is cumulative work minus cumulative actual work, e.g. 40
                        ' - 15 = 25.
                        val = d - ad
                    Else
                        val = d
                    End If
                    distribAccumVal += val
                End If
                GetValByDestribFo_ = val
                Exit Function
            End If

            Dim res0 As Double?
            If fName.IndexOf("Work", StringComparison.Ordinal) >= 0 OrElse fName.Equals("ActualCost") OrElse fName.Equals("Cost") Then
                ' Ending at 23:59 (1439 minutes) includes the whole last day of the period.
                Dim tsdW = asn.TimeScaleData(stSwap.Date, fnSwap.Date.AddMinutes(1439), GetTsdCode(fName), TsUnits)
                res0 = tsdW.Cast(Of MSProj.TimeScaleValue).Where(Function(item) IsNumeric(item.Value)).Aggregate(Of Double?)(res0, Function(current, item) current + item.Value)
                If res0 IsNot Nothing Then
                    ' On the task's finish day the assignment total minus what earlier periods got
                    ' is returned, e.g. total 100 with 92 accumulated gives 8, so rounding never
                    ' leaves a gap.
                    If fnSwap.Date = t.Finish.Date Then
                        Dim asnVal As Double = GetAssnField(asn, fName)
                        res0 = asnVal - distribAccumVal
                        distribAccumVal = asnVal
                    ElseIf res0 <> 0 Then
                        distribAccumVal += res0
                    End If

                Else
                    ' With no numeric slots, a period that overlaps the task reports 0 rather than
                    ' Nothing.
                    If stSwap < t.Finish AndAlso fnSwap > t.Start Then
                        res0 = 0
                    End If
                End If
                GetValByDestribFo_ = res0


            ElseIf fName.Equals("PeakUnits") Then
                Dim tsdW = asn.TimeScaleData(stSwap.Date, fnSwap.Date.AddMinutes(1439), GetTsdCode(fName), TsUnits)
                Dim res1 As Double? = tsdW.Cast(Of MSProj.TimeScaleValue).Where(Function(item) IsNumeric(item.Value)).Max(Function(c) (c.Value))

                If res1 IsNot Nothing Then
                    val = CObj(res1)
                    ' Material peak units are multiplied by hours per day before rounding to 2
                    ' decimals.
                    If res.Type = PjResourceTypes.pjResourceTypeMaterial Then
                        val *= application.ActiveProject.HoursPerDay
                    End If
                    val = Math.Round(val, 2)
                End If
                GetValByDestribFo_ = val
            ElseIf fName.Equals("BCWS") OrElse fName.Equals("ACWP") Then
                Dim tsdW = asn.TimeScaleData(stSwap.Date, fnSwap.Date.AddMinutes(1439), GetTsdCode(fName), TsUnits)
                ' The last numeric slot holds the cumulative value at the end of the period, so
                ' the search runs backwards.
                For n = tsdW.Count To 1 Step -1
                    If IsNumeric(tsdW(n).Value) Then
                        val = DVal(tsdW(n).Value)
                        Exit For
                    End If
                Next
                If val IsNot Nothing Then
                    ' Converts the cumulative figure into this period's increment, e.g. 160 with
                    ' 100 accumulated returns 60 and leaves 160 in the accumulator.
                    val -= distribAccumVal
                    distribAccumVal += val
                End If
                GetValByDestribFo_ = val
            Else
                Try
                    If fName.Equals("BCWP") Then
                        Dim tsdW = asn.TimeScaleData(stSwap.Date, fnSwap.Date.AddMinutes(1439), GetTsdCode(fName), TsUnits)
                        Dim tsdT = t.TimeScaleData(stSwap.Date, fnSwap.Date.AddMinutes(1439), GetTaskTsdCode(fName), TsUnits)
                        ' The task-level value in the last numeric slot is split by this
                        ' assignment's share of the same slot across all of t's assignments.
                        For n = tsdW.Count To 1 Step -1
                            If IsNumeric(tsdW(n).Value) Then
                                Dim v = DVal(tsdW(n).Value)
                                Dim assnsCSum As Double = 0
                                For Each a As MSProj.Assignment In t.Assignments
                                    If a.UniqueID <> asn.UniqueID Then
                                        Dim otherTsd = a.TimeScaleData(stSwap.Date, fnSwap.Date.AddMinutes(1439), GetTsdCode(fName), TsUnits)
                                        If IsNumeric(otherTsd(n).Value) Then
                                            assnsCSum += DVal(otherTsd(n).Value)
                                        End If
                                    End If
                                Next
                                If IsNumeric(tsdT(n).Value) Then
                                    ' For example v = 30 and other assignments 70 give a 0.3
                                    ' share, so a task value of 200 yields 60.
                                    val = tsdT(n).Value * (v / (v + assnsCSum))
                                    val = Math.Round(val, 4)
                                    Exit For
                                End If
                            End If
                        Next
                        If val IsNot Nothing Then

                            val -= distribAccumVal
                            distribAccumVal += val
                        End If
                        GetValByDestribFo_ = val
                        Exit Function
                    End If

                Catch ex As Exception

                End Try

                ' Baseline cost fields that meet this test are summed straight from the matching
                ' timescaled data instead of being derived from work.
                If (Not CONpj OrElse ecdi < 4 OrElse ecdi = 6) AndAlso fName.IndexOf("Baseline", StringComparison.Ordinal) = 0 AndAlso fName.IndexOf("Cost", StringComparison.Ordinal) > 0 Then
                    Dim xx = asn.TimeScaleData(stSwap.Date, fnSwap.Date.AddMinutes(1439), GetTsdCode(fName), TsUnits) _
                        .Cast(Of MSProj.TimeScaleValue).Where(Function(item) IsNumeric(item.Value)).Aggregate(Of Double?)(res0, Function(current, item) current + item.Value)
                    If xx IsNot Nothing Then
                        distribAccumVal += xx
                    Else
                        If stSwap < t.Finish AndAlso fnSwap > t.Start Then
                            xx = 0
                        End If
                    End If
                    GetValByDestribFo_ = xx
                    Exit Function
                End If

                ' Other fields are spread by daily work, or by actual work when the same
                ' CONpj/ecdi test used for fkWork holds.
                Dim tsd = asn.TimeScaleData(stSwap.Date, fnSwap.Date.AddMinutes(1439), IIf(CONpj AndAlso ((ecdi = 4 Or ecdi = 7) AndAlso (Not isNumFld OrElse fName.Equals("Number16"))), PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, PjAssignmentTimescaledData.pjAssignmentTimescaledWork), PjTimescaleUnit.pjTimescaleDays)
                res0 = tsd.Cast(Of MSProj.TimeScaleValue).Where(Function(item) IsNumeric(item.Value)).Aggregate(Of Double?)(res0, Function(current, item) current + item.Value)

                If res0 IsNot Nothing Then
                    Dim fkComp = fName
                    Dim fkWork As String
                    If fName.IndexOf("Baseline", StringComparison.Ordinal) = 0 Then
                        ' With ecdi 0 the names have no number, e.g. "BaselineCost" and
                        ' "BaselineWork".
                        fkComp = $"Baseline{IIf(ecdi = 0, "", ecdi.ToString)}Cost"
                        fkWork = $"Baseline{IIf(ecdi = 0, "", ecdi.ToString)}Work"
                    Else
                        If Not isNumFld Then fkComp = $"Cost{IIf(ecdi = 0, "", ecdi.ToString)}"
                        fkWork = CStr(IIf(CONpj AndAlso ((ecdi = 4 Or ecdi = 7) AndAlso (Not isNumFld OrElse fName.Equals("Number16"))), "ActualWork", "Work"))
                    End If
                    Dim asc As Double = GetAssnField(asn, fkComp)
                    Dim asw As Double = GetAssnField(asn, fkWork)
                    ' On the task's finish day a nonzero assignment cost gives the remainder, as
                    ' in the work branch.
                    If fnSwap.Date = t.Finish.Date And asc <> 0 Then
                        val = asc - distribAccumVal
                        distribAccumVal = asc
                    Else
                        If res0 <> 0 Then
                            If (asw = 0) Then
                                GetValByDestribFo_ = 0
                                Exit Function
                            End If
                            ' Cost follows the period's share of work, e.g. 480 of 1920 work with
                            ' cost 400 gives 100.
                            val = (res0 / asw) * asc
                            distribAccumVal += val
                        End If
                    End If
                Else
                    If stSwap < t.Finish AndAlso fnSwap > t.Start Then
                        val = 0
                    End If
                End If
                GetValByDestribFo_ = val
            End If

        Catch ex As Exception
            ' On an exception the value built so far is returned, which may be Nothing.
            GetValByDestribFo_ = val
        End Try
    End Function
    ''' <summary>
    ''' Returns the sum of TSfield slots of assn that lie fully between st and fn.
    ''' </summary>
    Private Function GetAsnTSFieldValue(ByVal assn As MSProj.Assignment, ByVal TSfield As MSProj.PjAssignmentTimescaledData, ByVal st As Date, fn As Date) As Double?
        ' The cache is keyed by assignment UniqueID and then by timescaled field, and it lives in
        ' a field so it persists across calls.
        If (IsNothing(CachedAsnTSD)) Then
            CachedAsnTSD = New Dictionary(Of Integer, Dictionary(Of Integer, TimeScaleValues))
        End If
        Dim valsByTsd = New Dictionary(Of Integer, TimeScaleValues)
        Dim asnID As Integer = assn.TaskID
        Try
            Dim asnTsd As TimeScaleValues = Nothing
            If CachedAsnTSD.TryGetValue(assn.UniqueID, valsByTsd) Then
                ' valsByTsd is the dictionary stored in the cache, so adding to it updates the
                ' cache without a second lookup.
                If Not valsByTsd.TryGetValue(TSfield, asnTsd) Then
                    asnTsd = CType(assn, MSProj.Assignment).TimeScaleData(assn.Start, assn.Finish, TSfield, TsUnits)
                    valsByTsd.Add(TSfield, asnTsd)
                End If
            Else
                ' Data is always fetched over the assignment's full start to finish in TsUnits, so
                ' any later st/fn window can be filtered from the same cached collection.
                asnTsd = CType(assn, MSProj.Assignment).TimeScaleData(assn.Start, assn.Finish, TSfield, TsUnits)
                Dim tsdData = New Dictionary(Of Integer, TimeScaleValues)
                tsdData.Add(TSfield, asnTsd)
                CachedAsnTSD.Add(assn.UniqueID, tsdData)
            End If

            ' Slots without a numeric value are skipped, and the others are summed as they are.
            ' Any other exception makes the function return Nothing.
            Return asnTsd.
                        Cast(Of MSProj.TimeScaleValue).
                        Where(Function(i) Date.Compare(i.StartDate, st) >= 0 AndAlso Date.Compare(i.EndDate, fn) <= 0 AndAlso IsNumeric(i.Value)).
                        Sum(Function(i) CDbl(i.Value))
        Catch ex As Exception

        End Try
    End Function
End Class
