''' <summary>
''' Carries one task's scheduling data as plain auto-implemented properties with no logic,
''' validation or links between them, so each value is exactly what a caller last assigned. It
''' groups identifiers, baseline, actual and current dates, durations, work and costs, progress
''' percentages, and outline position. It also holds numbered custom cost, date, flag, number and
''' text slots, plus a separate set of outline and summary properties at the end.
''' </summary>
Public Class AppTask

    Public Property PROJ_ID As Integer
    Public Property TASK_ACT_DUR As Integer
    ''' <summary>
    ''' Date properties that are never assigned keep Date's default of midnight, 1 January of year
    ''' 1, because none is nullable; readers must treat that value as "no date".
    ''' </summary>
    Public Property TASK_ACT_FINISH As Date
    Public Property TASK_ACT_START As Date
    Public Property TASK_ACT_WORK As Double
    Public Property TASK_BASE_COST As Double
    Public Property TASK_BASE_DUR As Integer
    Public Property TASK_BASE_FINISH As Date
    Public Property TASK_BASE_START As Date
    Public Property TASK_BASE_WORK As Double
    Public Property TASK_COST As Double
    ''' <summary>
    ''' The numbered slots are declared in text order (1, 10, 2 … 9) rather than numeric order; each
    ''' slot is independent of the others and starts at 0 until assigned.
    ''' </summary>
    Public Property TASK_COST1 As Double
    Public Property TASK_COST10 As Double
    Public Property TASK_COST2 As Double
    Public Property TASK_COST3 As Double
    Public Property TASK_COST4 As Double
    Public Property TASK_COST5 As Double
    Public Property TASK_COST6 As Double
    Public Property TASK_COST7 As Double
    Public Property TASK_COST8 As Double
    Public Property TASK_COST9 As Double
    Public Property TASK_DATE1 As Date
    Public Property TASK_DATE10 As Date
    Public Property TASK_DATE2 As Date
    Public Property TASK_DATE3 As Date
    Public Property TASK_DATE4 As Date
    Public Property TASK_DATE5 As Date
    Public Property TASK_DATE6 As Date
    Public Property TASK_DATE7 As Date
    Public Property TASK_DATE8 As Date
    Public Property TASK_DATE9 As Date
    Public Property TASK_DEADLINE As Date
    Public Property TASK_DUR As Integer
    Public Property TASK_FINISH_DATE As Date
    Public Property TASK_FIXED_COST As Double
    ''' <summary>
    ''' Flags start as False, so an unset flag cannot be told apart from one that was deliberately
    ''' cleared.
    ''' </summary>
    Public Property TASK_FLAG1 As Boolean
    Public Property TASK_FLAG10 As Boolean
    Public Property TASK_FLAG2 As Boolean
    Public Property TASK_FLAG3 As Boolean
    Public Property TASK_FLAG4 As Boolean
    Public Property TASK_FLAG5 As Boolean
    Public Property TASK_FLAG6 As Boolean
    Public Property TASK_FLAG7 As Boolean
    Public Property TASK_FLAG8 As Boolean
    Public Property TASK_FLAG9 As Boolean
    ''' <summary>
    ''' String properties such as this one are Nothing until assigned, so callers must check for
    ''' Nothing before calling string members on them.
    ''' </summary>
    Public Property TASK_GUID As String
    Public Property TASK_ID As Integer
    Public Property TASK_IS_MILESTONE As Boolean
    Public Property TASK_IS_SUBPROJ As Boolean
    Public Property TASK_IS_SUMMARY As Boolean
    Public Property TASK_NAME As String
    Public Property TASK_NOTES As String
    Public Property TASK_NUM1 As Double
    Public Property TASK_NUM10 As Double
    Public Property TASK_NUM11 As Double
    Public Property TASK_NUM12 As Double
    Public Property TASK_NUM13 As Double
    Public Property TASK_NUM14 As Double
    Public Property TASK_NUM15 As Double
    Public Property TASK_NUM16 As Double
    Public Property TASK_NUM17 As Double
    Public Property TASK_NUM18 As Double
    Public Property TASK_NUM19 As Double
    Public Property TASK_NUM2 As Double
    Public Property TASK_NUM20 As Double
    Public Property TASK_NUM3 As Double
    Public Property TASK_NUM4 As Double
    Public Property TASK_NUM5 As Double
    Public Property TASK_NUM6 As Double
    Public Property TASK_NUM7 As Double
    Public Property TASK_NUM8 As Double
    Public Property TASK_NUM9 As Double
    Public Property TASK_OUTLINE_LEVEL As Integer
    Public Property TASK_OUTLINE_NUM As String
    Public Property TASK_PARENT_UID As Integer
    ''' <summary>
    ''' Percentages are plain Integers, and the class keeps any value it is given, including values
    ''' outside 0 to 100.
    ''' </summary>
    Public Property TASK_PCT_COMP As Integer
    Public Property TASK_PCT_WORK_COMP As Integer
    Public Property TASK_PHY_PCT_COMP As Integer
    Public Property TASK_REM_DUR As Integer
    Public Property TASK_REM_WORK As Double
    Public Property TASK_RES_NAME As String
    Public Property TASK_START_DATE As Date
    Public Property TASK_TEXT1 As String
    Public Property TASK_TEXT10 As String
    Public Property TASK_TEXT11 As String
    Public Property TASK_TEXT12 As String
    Public Property TASK_TEXT13 As String
    Public Property TASK_TEXT14 As String
    Public Property TASK_TEXT15 As String
    Public Property TASK_TEXT16 As String
    Public Property TASK_TEXT17 As String
    Public Property TASK_TEXT18 As String
    Public Property TASK_TEXT19 As String
    Public Property TASK_TEXT2 As String
    Public Property TASK_TEXT20 As String
    Public Property TASK_TEXT3 As String
    Public Property TASK_TEXT4 As String
    Public Property TASK_TEXT5 As String
    Public Property TASK_TEXT6 As String
    Public Property TASK_TEXT7 As String
    Public Property TASK_TEXT8 As String
    Public Property TASK_TEXT9 As String
    Public Property TASK_UID As Integer
    Public Property TASK_WBS As String
    Public Property TASK_WORK As Double
    ''' <summary>
    ''' These properties stand apart from the TASK_ fields. OutlineLevel is not tied to
    ''' TASK_OUTLINE_LEVEL, and Summary is not tied to TASK_IS_SUMMARY. Parent is a String rather
    ''' than the Integer TASK_PARENT_UID. Whoever fills a task must keep each pair consistent.
    ''' </summary>
    Public Property Code As String
    Public Property OutlineLevel As Integer
    Public Property Parent As String
    Public Property OutlineCode As String
    ''' <summary>
    ''' OrderOutline is a String, so ordering tasks by it with a string comparison goes character by
    ''' character; for example, "10" comes before "2".
    ''' </summary>
    Public Property OrderOutline As String
    Public Property Summary As Boolean
End Class
