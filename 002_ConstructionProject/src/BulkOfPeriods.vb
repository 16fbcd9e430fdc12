''' <summary>
''' Keeps the timesheet periods in one shared DataTable inside a DataSet, read from and written to a
''' file through ConfigManager, and answers questions about them. The shared constructor builds the
''' columns. Load fills the table, and Reload replaces the table and the set before loading. Edit
''' passes the set to a PeriodsManager dialog and saves only on OK. FirstOpenPeriod, OpenPeriodsDic
''' and OpenPeriodsDesc react to having no open period by offering that dialog, and throw
''' InvalidOpenPeriodException if the user declines or cancels it.
''' </summary>
Public Class BulkOfPeriods
    Public Const PeriodsCol_Guid As String = "Guid"
    Public Const PeriodsCol_PeriodLabel As String = "PeriodLabel"
    Public Const PeriodsCol_Title As String = "Title"
    Public Const PeriodsCol_StartDate As String = "StartDate"
    Public Const PeriodsCol_EndDate As String = "EndDate"
    Public Const PeriodsCol_Closed As String = "Closed"

    ''' <summary>
    ''' Set to True only at the end of a Load that did not throw.
    ''' </summary>
    Public Shared isLoaded As Boolean = False

    ''' <summary>
    ''' Reload replaces both objects, so any reference to the old table or set taken elsewhere no
    ''' longer sees later loads.
    ''' </summary>
    Private Shared periods As New DataTable("Periods")
    Private Shared periodsSet As New DataSet("Periods")

    ''' <summary>
    ''' Runs once before any shared member is used, so every query below works on an empty but fully
    ''' typed table even before Load.
    ''' </summary>
    Shared Sub New()
        initPeriodsSet()
    End Sub

    ''' <summary>
    ''' Returns True when no period exists at all. Otherwise it returns True only if d lies in a
    ''' period that is not closed, bounds included. Here the full date and time is compared, so with
    ''' an end stored at midnight, 31 Mar 14:00 falls outside a period ending 31 Mar.
    ''' </summary>
    Public Shared Function IsValidDate(ByVal d As Date) As Boolean
        IsValidDate = False
        If periods.Rows.Count = 0 Then
            Return True
        End If

        For Each r As DataRow In periods.Rows
            If Not r(PeriodsCol_Closed) AndAlso _
                    (d >= r(PeriodsCol_StartDate) And _
                    d <= r(PeriodsCol_EndDate)) Then

                Return True
            End If
        Next
    End Function

    ''' <summary>
    ''' Needs all three flags at the end. The start must lie in an open period, the end must lie in
    ''' an open period (it may be a different one), and no closed period may lie strictly inside the
    ''' interval. Example: Jan open, Feb closed, Mar open, with the interval 15 Jan to 15 Mar. Both
    ''' ends validate, but Feb has 1 Feb &gt; 15 Jan and 28 Feb &lt; 15 Mar, so the result is False.
    ''' </summary>
    Public Shared Function IsValidInterval(ByVal iStart As Date, ByVal iEnd As Date) As Boolean
        IsValidInterval = False
        If periods.Rows.Count = 0 Then
            Return True
        End If


        Dim isStartValidated As Boolean = False
        Dim isEndValidated As Boolean = False
        Dim DoesntInclude As Boolean = True

        For Each r As DataRow In periods.Rows
            Dim pStart As Date = r(PeriodsCol_StartDate)
            ' The period bounds are cut to midnight, and iStart and iEnd are compared to pEnd by
            ' their date. So an iEnd of 31 Mar 14:00 lies inside a period ending 31 Mar.
            pStart = pStart.Date

            Dim pEnd As Date = r(PeriodsCol_EndDate)
            pEnd = pEnd.Date

            ' A flag is tested only while it is False. A match in a closed period leaves it False,
            ' so later rows can still validate it.
            If Not isStartValidated Then
                If iStart >= pStart And iStart.Date <= pEnd Then
                    isStartValidated = Not r(PeriodsCol_Closed)
                End If
            End If

            If Not isEndValidated Then
                If iEnd >= pStart And iEnd.Date <= pEnd Then
                    isEndValidated = Not r(PeriodsCol_Closed)
                End If
            End If

            ' Once a closed period inside the interval sets this to False, the check is skipped
            ' for all later rows, so the False is kept. A period that shares a bound with the
            ' interval is not counted here. The start and end flags cover it.
            If DoesntInclude Then
                If pStart > iStart And pEnd < iEnd Then
                    DoesntInclude = Not r(PeriodsCol_Closed)
                End If
            End If
        Next

        If isStartValidated And isEndValidated And DoesntInclude Then
            Return True
        End If
    End Function

    ''' <summary>
    ''' Sorting DefaultView by StartDate and copying it gives the earliest open period by start. The
    ''' sort stays set on the shared view. If the user opens a period through Edit, the getter
    ''' returns Nothing instead of the new period, so callers must expect Nothing.
    ''' </summary>
    Public Shared ReadOnly Property FirstOpenPeriod As TimesheetPeriod
        Get
            periods.DefaultView.Sort = PeriodsCol_StartDate
            Dim ordered As DataTable = periods.DefaultView.ToTable

            For i = 0 To ordered.Rows.Count - 1
                Dim r As DataRow = ordered.Rows(i)
                If Not r(PeriodsCol_Closed) Then
                    Return New TimesheetPeriod(r(PeriodsCol_Guid), r(PeriodsCol_PeriodLabel), r(PeriodsCol_StartDate), r(PeriodsCol_EndDate), r(PeriodsCol_Closed))
                End If
            Next

            Dim ex As New InvalidOpenPeriodException(My.Resources.messages.No_open_period)

            If MessageBox.Show(String.Format("{1}. {0}", My.Resources.messages.Period_open, My.Resources.messages.No_open_period), My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                If Edit() <> System.Windows.Forms.DialogResult.OK Then
                    Throw ex
                Else
                    MessageBox.Show(My.Resources.strings.No_upload, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                Throw ex
            End If

            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Builds a fresh dictionary of all periods, open and closed, each time it is read. The Guid
    ''' primary key keeps Add from meeting a duplicate key.
    ''' </summary>
    Public Shared ReadOnly Property PeriodsDic() As Dictionary(Of Guid, TimesheetPeriod)
        Get
            Dim dic As New Dictionary(Of Guid, TimesheetPeriod)

            For Each r As DataRow In periods.Rows
                Dim Tp = New TimesheetPeriod(r(PeriodsCol_Guid), r(PeriodsCol_PeriodLabel), r(PeriodsCol_StartDate), r(PeriodsCol_EndDate), r(PeriodsCol_Closed))
                dic.Add(Tp.Uid, Tp)
            Next

            Return dic
        End Get
    End Property


    ''' <summary>
    ''' Keyed by start date. Two rows with the same StartDate make Add throw ArgumentException.
    ''' </summary>
    Public Shared ReadOnly Property PeriodsDicByDate() As Dictionary(Of Date, TimesheetPeriod)
        Get
            Dim dic As New Dictionary(Of Date, TimesheetPeriod)

            For Each r As DataRow In periods.Rows
                Dim Tp = New TimesheetPeriod(r(PeriodsCol_Guid), r(PeriodsCol_PeriodLabel), r(PeriodsCol_StartDate), r(PeriodsCol_EndDate), r(PeriodsCol_Closed))
                dic.Add(Tp.StartDate, Tp)
            Next

            Return dic
        End Get
    End Property

    ''' <summary>
    ''' Collects open periods in table row order. Before each add, LimitPeriodOF is asked with the
    ''' current count, and collecting stops when it returns True.
    ''' </summary>
    Public Shared ReadOnly Property OpenPeriodsDic() As Dictionary(Of Guid, TimesheetPeriod)
        Get
            Dim dic As New Dictionary(Of Guid, TimesheetPeriod)

            For Each r As DataRow In periods.Rows
                If Not r(PeriodsCol_Closed) Then
                    If LicenseRestrictions.LimitPeriodOF(dic.Count, True) Then
                        Exit For
                    End If
                    Dim Tp = New TimesheetPeriod(r(PeriodsCol_Guid), r(PeriodsCol_PeriodLabel), r(PeriodsCol_StartDate), r(PeriodsCol_EndDate), r(PeriodsCol_Closed))
                    dic.Add(Tp.Uid, Tp)
                End If
            Next

            ' After a successful Edit, the empty dictionary is still returned. The table is not
            ' read again here.
            If dic.Count = 0 Then
                Dim ex As New InvalidOpenPeriodException(My.Resources.messages.No_open_period)
                If MessageBox.Show(String.Format("{1}. {0}", My.Resources.messages.Period_open, My.Resources.messages.No_open_period), My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                    If Edit() <> System.Windows.Forms.DialogResult.OK Then
                        Throw ex
                    Else
                        MessageBox.Show(My.Resources.messages.No_upload, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    Throw ex
                End If
            End If

            Return dic
        End Get
    End Property

    ''' <summary>
    ''' Each entry pairs the period Guid with a display text of label and dates. No license limit is
    ''' applied here, unlike OpenPeriodsDic.
    ''' </summary>
    Public Shared ReadOnly Property OpenPeriodsDesc() As ArrayList
        Get
            Dim dic As New ArrayList

            For Each r As DataRow In periods.Rows
                If Not r(PeriodsCol_Closed) Then
                    ' Joining with + turns the dates into text through late binding.
                    Dim Tp As String = r(PeriodsCol_PeriodLabel) + " (" + r(PeriodsCol_StartDate) + "-" + r(PeriodsCol_EndDate) + ")"
                    dic.Add(New DictionaryEntry(r(PeriodsCol_Guid), Tp))
                End If
            Next

            If dic.Count = 0 Then
                Dim ex As New InvalidOpenPeriodException(My.Resources.messages.No_open_period)
                If MessageBox.Show(String.Format("{1}. {0}", My.Resources.messages.Period_open, My.Resources.messages.No_open_period), My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                    If Edit() <> System.Windows.Forms.DialogResult.OK Then
                        Throw ex
                    Else
                        MessageBox.Show(My.Resources.strings.No_upload, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    Throw ex
                End If
            End If

            Return dic
        End Get
    End Property

    ''' <summary>
    ''' Only checks. It never shows the prompt or throws when no period is open.
    ''' </summary>
    Public Shared Function HasOpenPeriods()
        For Each o As DataRow In periods.Rows
            If Not o(PeriodsCol_Closed) Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Start of the earliest open period. Returns Nothing when none is open, without prompting.
    ''' </summary>
    Public Shared ReadOnly Property StartDate As Date?
        Get
            periods.DefaultView.Sort = PeriodsCol_StartDate
            Dim ordered As DataTable = periods.DefaultView.ToTable

            For i = 0 To ordered.Rows.Count - 1
                Dim r As DataRow = ordered.Rows(i)
                If Not r(PeriodsCol_Closed) Then
                    Return r(PeriodsCol_StartDate)
                End If
            Next
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Earliest start over all periods, closed ones included. Returns Nothing only when the table
    ''' is empty.
    ''' </summary>
    Public Shared ReadOnly Property StartDateAllPeriods As Date?
        Get
            periods.DefaultView.Sort = PeriodsCol_StartDate
            Dim ordered As DataTable = periods.DefaultView.ToTable

            If ordered.Rows.Count > 0 Then
                Return ordered.Rows(0).Item(PeriodsCol_StartDate)
            End If

            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Walks the start-sorted rows backwards and returns the end of the open period that starts
    ''' last. If periods overlap, that need not be the largest end date.
    ''' </summary>
    Public Shared ReadOnly Property EndDate As Date?
        Get
            periods.DefaultView.Sort = PeriodsCol_StartDate
            Dim ordered As DataTable = periods.DefaultView.ToTable

            For i = ordered.Rows.Count - 1 To 0 Step -1
                Dim r As DataRow = ordered.Rows(i)

                If Not r(PeriodsCol_Closed) Then
                    Return r(PeriodsCol_EndDate)
                End If
            Next
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' End of the period with the latest start, whether closed or not.
    ''' </summary>
    Public Shared ReadOnly Property EndDateAllPeriods As Date?
        Get
            periods.DefaultView.Sort = PeriodsCol_StartDate
            Dim ordered As DataTable = periods.DefaultView.ToTable

            If ordered.Rows.Count > 0 Then
                Return ordered.Rows(ordered.Rows.Count - 1).Item(PeriodsCol_EndDate)
            End If

            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' The table must have its columns before it joins the set, since PeriodsManager edits the
    ''' table through periodsSet.
    ''' </summary>
    Private Shared Sub initPeriodsSet()
        initPeriodsTable()
        periodsSet.Tables.Add(periods)
    End Sub

    Private Shared Sub initPeriodsTable()
        Dim pk As DataColumn

        pk = periods.Columns.Add(PeriodsCol_Guid, GetType(Guid))
        ' The Guid primary key makes the table reject two rows with the same id.
        periods.PrimaryKey = New DataColumn() {pk}

        periods.Columns.Add(New DataColumn(PeriodsCol_PeriodLabel, GetType(String)))
        periods.Columns.Add(New DataColumn(PeriodsCol_StartDate, GetType(Date)))
        periods.Columns.Add(New DataColumn(PeriodsCol_EndDate, GetType(Date)))
        periods.Columns.Add(New DataColumn(PeriodsCol_Closed, GetType(Boolean)))
        ' Title is computed from the other columns by this expression, so it must be added after
        ' the columns it names and is never set directly.
        periods.Columns.Add(PeriodsCol_Title, GetType(String)).Expression = "PeriodLabel + '(' + StartDate + '-' + EndDate + ')'"

    End Sub

    ''' <summary>
    ''' Dropping the old objects discards any rows or unsaved edits in them. The schema is rebuilt
    ''' before Load because LoadDataST fills the existing periods table.
    ''' </summary>
    Public Shared Sub Reload()
        periods = New DataTable("Periods")
        periodsSet = New DataSet("Periods")
        initPeriodsSet()

        Load()
    End Sub

    ''' <summary>
    ''' Any failure, including one from Save on the missing-file branch, reaches the caller wrapped
    ''' in LoadTimeSheetPeriodException.
    ''' </summary>
    Public Shared Sub Load()
        Try
            If ConfigManager.IsFileExist(SM.TimesheetPeriodsFile, "TimesheetPeriods") Then
                ConfigManager.LoadDataST(SM.TimesheetPeriodsFile, "TimesheetPeriods", periods)

                For Each Dr As DataRow In periods.Rows
                    ' A missing Closed value is treated as closed, so such a period never counts
                    ' as open.
                    If IsDBNull(Dr(PeriodsCol_Closed)) Then
                        Dr(PeriodsCol_Closed) = True
                    End If
                Next
                ' Marks the loaded and defaulted rows as unchanged, so they do not show up as
                ' pending edits.
                periods.AcceptChanges()
            Else : Save()
            End If
            isLoaded = True
        Catch ex As Exception
            Throw New LoadTimeSheetPeriodException(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the whole table. Failures are wrapped in SaveTimesheetPeriodException.
    ''' </summary>
    Public Shared Sub Save()
        Try
            ConfigManager.SaveDataST(SM.TimesheetPeriodsFile, "TimesheetPeriods", periods)

        Catch ex As Exception
            Throw New SaveTimesheetPeriodException(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the dialog modally on the shared set. The file is written only when the result is OK,
    ''' and the result is returned so the prompts above can tell a saved edit from a cancel. Using
    ''' disposes the dialog.
    ''' </summary>
    Public Shared Function Edit() As System.Windows.Forms.DialogResult
        Using pm As PeriodsManager = New PeriodsManager(periodsSet)
            pm.ShowDialog()

            If pm.DialogResult = System.Windows.Forms.DialogResult.OK Then
                Save()
            End If

            Return pm.DialogResult
        End Using
    End Function


End Class

''' <summary>
''' Carries a fixed resource message and keeps the original failure as InnerException.
''' </summary>
Public Class LoadTimeSheetPeriodException
    Inherits System.Exception
    Public Sub New(ByVal innerException As System.Exception)
        MyBase.New(My.Resources.Exceptions.Periods_LoadTimesheetPeriodsException, innerException)
    End Sub
End Class

''' <summary>
''' Same pattern as the load exception, for failed writes.
''' </summary>
Public Class SaveTimesheetPeriodException
    Inherits System.Exception
    Public Sub New(ByVal innerException As System.Exception)
        MyBase.New(My.Resources.Exceptions.Periods_SaveTimesheetPeriodException, innerException)
    End Sub
End Class
