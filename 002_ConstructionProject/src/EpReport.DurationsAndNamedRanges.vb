' Computes duration values for a Microsoft Project task, decides whether a reporting period needs
' baseline data, and writes named ranges with formats into an EPPlus workbook. GetDurFieldValues
' turns the working minutes between a start/finish pair into days, using the active project's
' hours per day. IsBaselinesInReportingPeriod scans the configured baseline work and cost fields
' and caches its answer per period start in a shared dictionary. AddNamedRanges replaces any
' workbook name that clashes with a listed range, then formats it by field data type and by range
' style.
Option Explicit On
Imports OfficeOpenXml
Imports System.Linq
Imports Microsoft.Office.Interop
Imports System.Drawing

Partial Public Class EpReport

    ''' <summary>
    ''' Returns False only for unrecognised names, so the caller can handle them elsewhere.
    ''' DateDifference gives minutes, and dividing by 60 times HoursPerDay gives days. For example,
    ''' 2400 minutes at 8 hours per day is 2400 / 480 = 5 days.
    ''' </summary>
    Private Function GetDurFieldValues(fname As String, t As MSProject.Task, ByRef val As Object) As Boolean
        Select Case fname
            Case "Duration"
                val = PPInterop.application.DateDifference(t.Start, t.Finish) / (60 * PPInterop.application.ActiveProject.HoursPerDay)
            Case "Duration1"
                val = PPInterop.application.DateDifference(t.Start1, t.Finish1) / (60 * PPInterop.application.ActiveProject.HoursPerDay)
            Case "Duration2"
                val = PPInterop.application.DateDifference(t.Start2, t.Finish2) / (60 * PPInterop.application.ActiveProject.HoursPerDay)
            Case "Duration3"
                val = PPInterop.application.DateDifference(t.Start3, t.Finish3) / (60 * PPInterop.application.ActiveProject.HoursPerDay)
            Case "BaselineDuration"
                ' If the baseline start is not a Date, or the calculation throws, val keeps
                ' whatever the caller passed in, yet the function still returns True.
                If TypeOf t.BaselineStart Is Date Then
                    Try
                        val = PPInterop.application.DateDifference(t.BaselineStart, t.BaselineFinish) / (60 * PPInterop.application.ActiveProject.HoursPerDay)
                    Catch
                    End Try
                End If
            Case "BaselineDuration1"
                If TypeOf t.BaselineStart1 Is Date Then
                    Try
                        val = PPInterop.application.DateDifference(t.BaselineStart1, t.BaselineFinish1) / (60 * PPInterop.application.ActiveProject.HoursPerDay)
                    Catch
                    End Try
                End If
            Case "BaselineDuration2"
                If TypeOf t.BaselineStart2 Is Date Then
                    Try
                        val = PPInterop.application.DateDifference(t.BaselineStart2, t.BaselineFinish2) / (60 * PPInterop.application.ActiveProject.HoursPerDay)
                    Catch
                    End Try
                End If
            Case "BaselineDuration3"
                If TypeOf t.BaselineStart3 Is Date Then
                    Try
                        val = PPInterop.application.DateDifference(t.BaselineStart3, t.BaselineFinish3) / (60 * PPInterop.application.ActiveProject.HoursPerDay)
                    Catch
                    End Try
                End If
            Case "DurationVariance"
                ' Only the baseline start is type-checked; an invalid baseline finish surfaces as
                ' an exception that is swallowed, leaving val unchanged.
                If TypeOf t.BaselineStart Is Date Then
                    Try
                        ' Current minus baseline, so a current 5 days against a baseline of 3 days
                        ' gives 2, and a shorter current duration gives a negative value.
                        val = PPInterop.application.DateDifference(t.Start, t.Finish) / (60 * PPInterop.application.ActiveProject.HoursPerDay) - PPInterop.application.DateDifference(t.BaselineStart, t.BaselineFinish) / (60 * PPInterop.application.ActiveProject.HoursPerDay)
                    Catch
                    End Try
                End If
            Case Else
                Return False
        End Select
        Return True
    End Function
    ''' <summary>
    ''' Checks the period from gpItem.Key to gpItem.Value. The cache is keyed only by period start,
    ''' so the first task checked for a period fixes the answer for every later task in that period.
    ''' </summary>
    Private Function IsBaselinesInReportingPeriod(t As MSProject.Task, gpItem As KeyValuePair(Of Date, Date)) As Boolean
        ' The dictionary is created lazily, so the first call skips the lookup.
        If _gp_RequiredByBsselines Is Nothing Then
            _gp_RequiredByBsselines = New Dictionary(Of Date, Boolean)
        Else
            Dim result As Boolean = False
            If _gp_RequiredByBsselines.TryGetValue(gpItem.Key, result) Then
                Return result
            End If
        End If

        For i As Integer = 0 To _fields.Count - 1
            ' Spaces are removed so that "Baseline1 Work" matches "Baseline1Work". GetNumField
            ' supplies the baseline number, and 0 means the plain baseline.
            Dim fld As String = _fields(i).Name.Replace(" ", "")
            Dim xn As Integer = GetNumField(fld)
            If fld.IndexOf("Baseline", StringComparison.Ordinal) = 0 Then
                ' When CONpj is False, every baseline number qualifies; otherwise only numbers
                ' below 4, or 6, do.
                If Not CONpj OrElse xn < 4 OrElse xn = 6 Then
                    If fld.IndexOf("Work", StringComparison.Ordinal) > 0 Then

                        ' xn = 2 gives "Baseline2Work", while xn = 0 gives "BaselineWork".
                        Dim tsdc As String = String.Format("Baseline{0}Work", IIf(xn = 0, "", xn))
                        Try
                            ' Any timescale value that IsNumeric accepts is enough. A throw from
                            ' TimeScaleData is swallowed and the next field is tried.
                            If (From item As MSProject.TimeScaleValue In t.TimeScaleData(gpItem.Key, gpItem.Value, PPInterop.GetTaskTsdCode(tsdc), TsUnits, 1) Where IsNumeric(item.Value)).Any Then
                                _gp_RequiredByBsselines.Add(gpItem.Key, True)
                                Return True
                            End If
                        Catch
                        End Try
                    ElseIf fld.IndexOf("Cost", StringComparison.Ordinal) > 0 Then
                        Dim tsdc As String = String.Format("Baseline{0}Cost", IIf(xn = 0, "", xn))

                        Try
                            If (From item As MSProject.TimeScaleValue In t.TimeScaleData(gpItem.Key, gpItem.Value, PPInterop.GetTaskTsdCode(tsdc), TsUnits, 1) Where IsNumeric(item.Value)).Any Then
                                _gp_RequiredByBsselines.Add(gpItem.Key, True)
                                Return True
                            End If
                        Catch
                        End Try
                    End If

                End If
            End If
        Next
        ' Reached only when no baseline field had numeric data, so the period is cached as False.
        _gp_RequiredByBsselines.Add(gpItem.Key, False)
        Return False
    End Function

    Public Sub AddNamedRanges(wb As ExcelWorkbook)
        For Each item As EpNamedRange In _namedRangeList
            Dim nr As ExcelNamedRange = Nothing
            ' A name that already exists is removed first so that the Add below does not clash
            ' with it; Exit For stops after the first match.
            For Each obj As ExcelNamedRange In From n As ExcelNamedRange In wb.Names Where n.Name = item.Name
                wb.Names.Remove(obj.Name)
                Exit For
            Next
            ' The name is bound to the cells at item.Address on _worksheet.
            nr = wb.Names.Add(item.Name, _worksheet.Cells(item.Address))

            If item.Field IsNot Nothing Then
                ' The data-type format is applied first. The style switch below runs afterwards,
                ' so a DateCell style overrides any format set here.
                Select Case item.Field.DataType
                    Case "DateTime"
                        nr.Style.Numberformat.Format = "dd.mm.yyyy"
                    Case "Number"
                        Select Case item.Field.Style
                            Case "sPCT"
                                nr.Style.Numberformat.Format = "0%"
                            Case "sRUR"
                                ' Appends the project's currency symbol to a two-decimal number
                                ' format.
                                nr.Style.Numberformat.Format = $"#,##0.00{pj.CurrencySymbol}"
                            Case "sDUR"
                                nr.Style.Numberformat.Format = "#,###0.000"
                            Case "sDATEsTIME"
                                nr.Style.Numberformat.Format = "dd.MM.yy hh:mm;@"
                            Case "sDATE"
                                nr.Style.Numberformat.Format = "dd.mm.yyyy"
                            Case "sNUM"
                                nr.Style.Numberformat.Format = "0"
                            Case "sWORK"
                                nr.Style.Numberformat.Format = "#,###0.000"
                        End Select
                    Case "String"
                        nr.Style.Numberformat.Format = "@"
                End Select

            End If
            Select Case item.Style
                Case EpStyle.Header
                    ' Header ranges get a solid fill in the schema's summary-task colour, a white
                    ' bold font, locking, an autofilter and auto-fitted columns.
                    nr.Style.Fill.PatternType = Style.ExcelFillStyle.Solid
                    nr.Style.Fill.BackgroundColor.SetColor(ColorTranslator.FromHtml(_exportSchema.ColorSumTask))
                    nr.Style.Font.Color.SetColor(ColorTranslator.FromHtml("#FFFFFF"))
                    nr.Style.Font.Bold = True
                    nr.Style.Locked = True
                    nr.AutoFilter = True
                    nr.AutoFitColumns()
                Case EpStyle.Project
                    nr.Style.Font.Bold = True
                    nr.Style.Font.Size = 16
                    nr.Style.Locked = True
                Case EpStyle.DateCell
                    nr.Style.Numberformat.Format = "dd.mm.yyyy"
            End Select
        Next item
    End Sub

End Class
