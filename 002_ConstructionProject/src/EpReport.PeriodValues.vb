' Prepares the export field list for EpReport and splits a value across the report's time periods.
' The field setup normalises the schema's field names and, for reports, appends a PeakUnits column
' and optional resource-level columns. GetValByPeriod spreads a total evenly over every period
' that a task's dates overlap, giving leftover whole units to the earliest such periods. A helper
' reads the digits out of a field name as a number.
Imports System.Text.RegularExpressions
Imports Microsoft.Office.Interop.MSProject

Partial Public Class EpReport
    Private Sub InitFiels()
        _fields = _exportSchema.Fields
        For Each Field As FieldDesc In _fields
            ' "Resource Names" keeps its spaces, while every other name is compacted, so "%
            ' Complete" becomes "PercentComplete".
            If Field.Name <> "Resource Names" Then
                Field.Name = Field.Name.Replace(" ", "")
                Field.Name = Field.Name.Replace("%", "Percent")
            End If
        Next

        ' Report mode adds a PeakUnits double column, and AddResField appends seven resource text
        ' columns whose headers join the resource-name caption and a localised field label with a
        ' hyphen.
        If _exportSchema.IsReport Then
            _fields.Add(New FieldDesc With {.ForResource = False, .DataType = "Double", .Style = "sDBL", .Name = "PeakUnits", .Distribution = 0, .Header = "PeakUnits"})
            If _exportSchema.TimescaledDataPart.AddResField Then
                _fields.Add(New FieldDesc With {.ForResource = True, .DataType = "String", .Style = "sTXT", .Name = "OutlineCode1", .Header = $"{My.Resources.strings.EXCEL_RESNAME}-{My.Resources.ApplicationDependentStrings.TRM_FIELDTYPE_OUTLINECODE}1"})
                _fields.Add(New FieldDesc With {.ForResource = True, .DataType = "String", .Style = "sTXT", .Name = "Group", .Header = $"{My.Resources.strings.EXCEL_RESNAME}-{My.Resources.ApplicationDependentStrings.FIELD_GROUP}"})
                _fields.Add(New FieldDesc With {.ForResource = True, .DataType = "String", .Style = "sTXT", .Name = "Text1", .Header = $"{My.Resources.strings.EXCEL_RESNAME}-{My.Resources.ApplicationDependentStrings.FIELD_TEXT}1"})
                _fields.Add(New FieldDesc With {.ForResource = True, .DataType = "String", .Style = "sTXT", .Name = "Flag17", .Header = $"{My.Resources.strings.EXCEL_RESNAME}-{My.Resources.ApplicationDependentStrings.TRM_FIELDTYPE_FLAG}17"})
                _fields.Add(New FieldDesc With {.ForResource = True, .DataType = "String", .Style = "sTXT", .Name = "Code", .Header = $"{My.Resources.strings.EXCEL_RESNAME}-{My.Resources.ApplicationDependentStrings.FIELD_CODE}"})
                _fields.Add(New FieldDesc With {.ForResource = True, .DataType = "String", .Style = "sTXT", .Name = "MaterialLabel", .Header = $"{My.Resources.strings.EXCEL_RESNAME}-{My.Resources.ApplicationDependentStrings.FIELD_MatLabel}"})
                _fields.Add(New FieldDesc With {.ForResource = True, .DataType = "String", .Style = "sTXT", .Name = "Type", .Header = $"{My.Resources.strings.EXCEL_RESNAME}-{My.Resources.ApplicationDependentStrings.FIELD_RES_TYPE}"})
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the share of value that falls into the period gpItem, based on how many periods of
    ''' gp the span tStart to tFinish touches.
    ''' </summary>
    Private Function GetValByPeriod(ByVal value As Object, ByVal gp As GanttPeriod, ByVal gpItem As KeyValuePair(Of Date, Date), ByVal tStart As Date, ByVal tFinish As Date) As Object
        Dim c As Integer = 0
        For Each gpPreItem As KeyValuePair(Of Date, Date) In gp.Items
            Dim gpPreFinish = gpPreItem.Value
            Dim gpPreFinishPlusDay As Date = gpPreFinish.AddDays(1)
            ' And binds tighter than Or, so each line is one overlap case: the span ends inside
            ' the period, lies within it, starts inside it, or covers it. The period end is
            ' stretched by one day.
            If tStart <= gpPreItem.Key And tFinish >= gpPreItem.Key And tFinish <= gpPreFinishPlusDay _
                Or tStart >= gpPreItem.Key And tStart <= gpPreFinishPlusDay And tFinish >= gpPreItem.Key And tFinish <= gpPreFinishPlusDay _
                Or tStart >= gpPreItem.Key And tStart <= gpPreFinishPlusDay And tFinish >= gpPreFinishPlusDay _
                Or tStart <= gpPreItem.Key And tFinish >= gpPreFinishPlusDay _
            Then
                c += 1
            End If
        Next
        ' If no period overlaps, the divisor becomes 1 to avoid dividing by zero, and the second
        ' loop then finds no match and returns 0.
        c = CInt(IIf(c = 0, 1, c))
        ' ch is the whole share per period and value1 is the remainder, so 10.5 over 4 periods
        ' gives ch 2 and value1 2.5.
        Dim ch As Double = Math.Truncate(CDbl(value) / c)
        Dim value1 As Double = value Mod c
        Dim res As Double = CLng(value1) / c
        For Each gpPreItem As KeyValuePair(Of Date, Date) In gp.Items
            Dim gpPreFinish = gpPreItem.Value
            Dim gpPreFinishPlusDay As Date = gpPreFinish.AddDays(1)
            If tStart <= gpPreItem.Key And tFinish >= gpPreItem.Key And tFinish <= gpPreFinishPlusDay _
                Or tStart >= gpPreItem.Key And tStart <= gpPreFinishPlusDay And tFinish >= gpPreItem.Key And tFinish <= gpPreFinishPlusDay _
                Or tStart >= gpPreItem.Key And tStart <= gpPreFinishPlusDay And tFinish >= gpPreFinishPlusDay _
                Or tStart <= gpPreItem.Key And tFinish >= gpPreFinishPlusDay _
            Then
                Dim t As Double = ch
                If value1 > c Then
                    If value1 > res And res = 0 Then
                        t += value1
                        value1 = 0
                    ElseIf value1 > res And res <> 0 Then
                        t += res
                        value1 -= res
                    ElseIf value1 < res Then
                        t += value1 Mod c
                    End If
                ElseIf value1 >= 1 Then
                    t += 1
                    value1 -= 1
                ElseIf value1 > 0 And value1 < 1 Then
                    t += value1
                    value1 = 0
                End If
                ' Only overlapping periods use up the remainder, so the periods before the
                ' requested one decide how much of the remainder it receives.
                If gpPreItem.Key = gpItem.Key Then
                    Return t
                End If
            End If
        Next
        Dim periodVal = 0
        Return periodVal
    End Function


    ''' <summary>
    ''' Passes all arguments, including the accumulator, straight on to GetValByDestribFo_ and
    ''' returns its result.
    ''' </summary>
    Private Function GetValByDestribFo(ByVal fName As String, ByVal res As Resource, ByVal t As Task, ByVal gp As KeyValuePair(Of Date, Date), ByRef distribAccumVal As Double) As Object
        Return GetValByDestribFo_(fName, res, t, gp, distribAccumVal)
    End Function

    ''' <summary>
    ''' Joins every digit in the name, so "Text12" gives 12, "A1B2" gives 12 and a name without
    ''' digits gives 0.
    ''' </summary>
    Private Function GetNumField(ByVal fName As String) As Integer
        Dim r As New Regex("\d")
        Dim mCol As MatchCollection
        mCol = r.Matches(fName)
        If mCol.Count = 0 Then Return 0
        Dim numStr As String = ""
        For Each m As Match In mCol
            numStr += m.Value
        Next
        If numStr.Length = 0 Then Return 0
        Return Convert.ToInt32(numStr)
    End Function

End Class
