' Lets the user pick a material label for one resource from a list, or add a new label, and writes
' the choice back to the resource. SelResource must be set before the form is shown.
' Double-clicking an entry and pressing OK follow the same path. The label is assigned, then
' ProcureTasksUpdate copies it into matching tasks while the shared change flags are switched off.
' Failures are reported in a message box, and the form still closes.
Imports System.Windows.Forms
Imports MSP = Microsoft.Office.Interop.MSProject

Public Class SetResourceMaterialLabel
    Public SelResource As MSP.Resource
    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button2_Cancel.Click
        ActiveForm.Close()
    End Sub
    Private Sub ListView1_MatLabels_DoubleClick(sender As Object, e As EventArgs) Handles ListView1_MatLabels.DoubleClick
        If Not ListView1_MatLabels.SelectedItems.Count = 0 Then
            ' The flag is cleared around the label write and the task update, then set to True
            ' whatever the outcome.
            ResBeforeChangeEventAllow = False
            Try
                SelResource.MaterialLabel = ListView1_MatLabels.SelectedItems(0).Text
                ProcureTasksUpdate(SelResource)
            Catch ex As Exception
                ' This also reports errors raised inside ProcureTasksUpdate, formatted with the
                ' chosen label, a line break and the error text.
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SetML_ex, ListView1_MatLabels.SelectedItems(0).Text, vbCrLf, ex.Message), MsgBoxStyle.Exclamation)
            End Try
            ResBeforeChangeEventAllow = True
            ActiveForm.Close()
        Else
            MsgBox(My.Resources.DALREBEXLoc_messages.SetML, MsgBoxStyle.Exclamation)
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Each header click flips the order; an unsorted list (None) falls to the Else branch and
    ''' becomes Ascending.
    ''' </summary>
    Private Sub ListView1_MatLabels_ColumnClick(sender As Object, e As EventArgs) Handles ListView1_MatLabels.ColumnClick
        If ListView1_MatLabels.Sorting = SortOrder.Ascending Then
            ListView1_MatLabels.Sorting = SortOrder.Descending
        Else
            ListView1_MatLabels.Sorting = SortOrder.Ascending
        End If
    End Sub
    ''' <summary>
    ''' Same path as the double-click handler.
    ''' </summary>
    Private Sub Button1_OK_Click(sender As Object, e As EventArgs) Handles Button1_OK.Click
        If Not ListView1_MatLabels.SelectedItems.Count = 0 Then
            ResBeforeChangeEventAllow = False
            Try
                SelResource.MaterialLabel = ListView1_MatLabels.SelectedItems(0).Text
                ProcureTasksUpdate(SelResource)
            Catch ex As Exception
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SetML_ex, ListView1_MatLabels.SelectedItems(0).Text, vbCrLf, ex.Message), MsgBoxStyle.Exclamation)
            End Try
            ResBeforeChangeEventAllow = True
            ActiveForm.Close()
        Else
            MsgBox(My.Resources.DALREBEXLoc_messages.SetML, MsgBoxStyle.Exclamation)
        End If
        Exit Sub
    End Sub

    Private Sub SetResourceMaterialLabel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AutoSize = False
        AutoScaleMode = Windows.Forms.AutoScaleMode.Dpi
    End Sub

    ''' <summary>
    ''' Pushes the resource's current label to every non-summary task whose Text29 passes CheckInStr
    ''' against the procurement keyword list and whose Text25 equals the resource name. mySrcAllow
    ''' records whether the assignment flag was on, so Finally turns it back on only when this call
    ''' turned it off, even if the loop throws.
    ''' </summary>
    Private Shared Sub ProcureTasksUpdate(SelResource As MSP.Resource)
        Dim mySrcAllow As Boolean = False
        If AsgBeforeChangeEventAllow Then
            mySrcAllow = True
            AsgBeforeChangeEventAllow = False
        End If
        Try
            Dim pj As MSP.Project = SelResource.Parent
            ' Falls back to CurPj when the resource has no parent project.
            If pj Is Nothing Then pj = CurPj
            'ошибка обрабатывается выше
            For Each curTsk As MSP.Task In pj.Tasks
                ' Nothing entries are skipped because a project's Tasks collection returns Nothing
                ' for blank rows.
                If Not curTsk Is Nothing AndAlso
                Not curTsk.Summary AndAlso
                CheckInStr("PRC,Закупки,Закупівлі", curTsk.Text29) AndAlso
                Not String.IsNullOrEmpty(curTsk.Text25) AndAlso
                curTsk.Text25 = SelResource.Name Then
                    ' Both Text30 and Text28 receive the same label.
                    curTsk.Text30 = SelResource.MaterialLabel
                    curTsk.Text28 = SelResource.MaterialLabel
                End If
            Next
        Finally
            If mySrcAllow Then AsgBeforeChangeEventAllow = True
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing when no project is found or the text box is empty. Otherwise the label is
    ''' appended to the list only if CheckAndAddMeasure returns True, and a warning is shown if it
    ''' does not.
    ''' </summary>
    Private Sub Button2_AddNew_Click(sender As Object, e As EventArgs) Handles Button2_AddNew.Click
        Try
            Dim pj As MSP.Project = SelResource.Parent
            If pj Is Nothing Then pj = CurPj
            Dim newML As String = TextBox1_NewML.Text
            If Not pj Is Nothing AndAlso Not String.IsNullOrEmpty(newML) Then
                If CheckAndAddMeasure(newML, pj) Then
                    ListView1_MatLabels.Items.Add(newML)
                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.WrongML, MsgBoxStyle.Exclamation, "!")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
