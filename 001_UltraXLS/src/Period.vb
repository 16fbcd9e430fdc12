''' <summary>
''' Keeps a shared in-memory list of periods read from the period table and derives one span that
''' covers every period not marked closed. Load must run before TotalOpened, which reads All and
''' throws PeriodException if the list is empty or all periods are closed.
''' </summary>
Public Class Periods

    Public Shared All As New List(Of Period)

    Public Shared Sub Load()
        Try
            ' Clearing first makes a reload replace the list rather than append to it. If the
            ' query fails, All stays empty and the error is only shown in a message box.
            All.Clear()

            Dim ta As New XLSTableAdapters.xls_PeriodTableAdapter
            ta.Connection.ConnectionString = CommonMisc.ConnectionStr
            Dim pt As XLS.xls_PeriodDataTable = ta.GetData()
            For Each pr As XLS.xls_PeriodRow In pt.Rows
                Dim p As New Period
                p.Id = pr.Id
                p.Name = pr.LabelPeriod
                p.Start = pr.DateStart
                p.Finish = pr.DateEnd
                p.Closed = pr.IsClosed

                All.Add(p)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Public Shared ReadOnly Property TotalOpened() As Period
        Get
            If (All.Count = 0) Then
                Throw New PeriodException
            End If

            Dim per = (From p In All Where p.Closed = False).ToArray

            If (per.Length = 0) Then
                Throw New PeriodException
            End If

            ' For example, open periods Jan 1–Jan 31 and Mar 1–Mar 31 give Jan 1–Mar 31, which
            ' includes the gap. Id, Name and Closed stay at their defaults.
            Dim start = (From p In per Select s = p.Start).Min
            Dim finish = (From p In per Select f = p.Finish).Max

            Return New Period With {.Start = start, .Finish = finish}
        End Get
    End Property

End Class

Public Class Period
    Public Id As Integer
    Public Name As String
    Public Start As DateTime
    Public Finish As DateTime
    Public Closed As Boolean
End Class

Public Class PeriodException : Inherits Exception
    ''' <summary>
    ''' The message is fixed, so every instance reports the same text about there being no open
    ''' periods.
    ''' </summary>
    Public Overrides ReadOnly Property Message() As String
        Get
            Return "Нет открытых периодов"
        End Get
    End Property
End Class
