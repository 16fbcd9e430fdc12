' Shows a dialog that lists the project's flagged material resources so the user can pick one as a
' subcontractor, or create a new one. The caller must set pj before the form loads, because the
' grid is filled from it during Load. After the form closes, the caller reads ResSelected. The
' choiceMade flag is set only by a real choice (the Choose button, a double-click or a newly
' created resource). FormClosing clears ResSelected when choiceMade is false, so any other way of
' closing leaves it Nothing.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports System.Windows.Forms
Imports Microsoft.Office.Tools.Ribbon
Imports Microsoft.Office.Tools
Imports Microsoft.Office.Tools.Excel
Imports Microsoft.VisualStudio.Tools.Applications
Imports Microsoft.VisualStudio.Tools.Applications.Runtime
Public Class ChooseSubcontractor
    Public pj As MSProject.Project
    Public ResSelected As MSProject.Resource
    ''' <summary>
    ''' Stays False unless a path that commits a resource sets it; FormClosing relies on it to tell
    ''' a real choice from any other close.
    ''' </summary>
    Private choiceMade As Boolean = False

    Private Sub ChooseSubcontractor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV_ResLoad()

        Button1_Choose.Enabled = False
        Me.AutoSize = False       'does not help - form does not autosize
        Me.AutoScaleMode = AutoScaleMode.Dpi
        Me.SplitContainer1.AutoScaleMode = AutoScaleMode.Inherit
        ' The start value of 16 plus the widths of visible columns sets the left panel's width;
        ' for example, visible columns of 100 and 200 give 316.
        Dim extraWidth As Integer = 16
        For Each c As DataGridViewColumn In Me.DataGridView1_ResList.Columns
            If c.Visible Then
                extraWidth += c.Width
            End If
        Next
        Me.SplitContainer1.SplitterDistance = extraWidth + SplitContainer1.SplitterWidth + 4

        Me.SplitContainer1.Panel1MinSize = extraWidth

        DataGridView1_ResList.ScrollBars = ScrollBars.Vertical

        ' Takes the current horizontal DPI against 96; at 192 the factor is 2.0.
        Dim scaleFactor As Decimal = CurrentAutoScaleDimensions.Width / 96 'for ex. 2,0

        ' Only Panel2MinSize is multiplied by scaleFactor here, while the grid width and splitter
        ' are taken as they are; the minimum height is 350 at factor 1 and 700 at factor 2.0.
        Me.MinimumSize = New Size(Convert.ToInt32(extraWidth + SplitContainer1.SplitterWidth + SplitContainer1.Panel2MinSize * scaleFactor + 16), Convert.ToInt32(350 * scaleFactor))
        Me.Width = Me.MinimumSize.Width
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub

    ''' <summary>
    ''' Returns False when pj is Nothing or when reading the resources throws; rows added before
    ''' such a failure stay in the grid.
    ''' </summary>
    Private Function DGV_ResLoad() As Boolean
        If Not pj Is Nothing Then
            Dim isEnterprise As Boolean = False
            Dim btihFieldID As Long = 0
            ' Enterprise projects take their flag from the resource custom field found by name; if
            ' that lookup throws, the ID stays 0 and the ElseIf branch below reads Flag17 instead.
            If pj.Type = PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = PjProjectType.pjProjectTypeEnterpriseReadOnly Then
                isEnterprise = True
                Try
                    btihFieldID = CInt(pj.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, PjFieldType.pjResource))
                Catch
                    btihFieldID = 0
                End Try
            End If
            Try
                For Each res As Resource In pj.Resources
                    ' Keeps a resource only when it is non-budget, has a name, is of material type
                    ' and is accepted by ResourceBelongsToProject.
                    If Not res Is Nothing AndAlso Not res.Budget AndAlso Not String.IsNullOrEmpty(res.Name) AndAlso res.Type = PjResourceTypes.pjResourceTypeMaterial AndAlso DALREBEX_PjServer.ResourceBelongsToProject(pj, res) Then
                        If isEnterprise AndAlso btihFieldID <> 0 Then
                            Try
                                Dim btihValue As String = res.GetField(CInt(btihFieldID))
                                ' The field is matched as text against three language variants of
                                ' yes; any other value skips the resource.
                                If btihValue = "Да" OrElse btihValue = "Yes" OrElse btihValue = "Так" Then
                                    ' Each row holds a checkbox, ID, name, EnterpriseGeneric and
                                    ' UniqueID, and ResID is later used to find the resource
                                    ' again.
                                    Me.DataGridView1_ResList.Rows.Add(False, res.ID, res.Name, res.EnterpriseGeneric, res.UniqueID)
                                End If
                            Catch
                            End Try
                        ElseIf CBool(res.Flag17) Then
                            Me.DataGridView1_ResList.Rows.Add(False, res.ID, res.Name, res.EnterpriseGeneric, res.UniqueID)
                        End If
                    End If
                Next
                Me.DataGridView1_ResList.Sort(Me.DataGridView1_ResList.Columns("ResName"), System.ComponentModel.ListSortDirection.Ascending)
                Return True
            Catch
                Return False
            End Try
        Else
            Return False
        End If
    End Function

    Private Sub DDGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_ResList.CellClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex <> -1 Then
            ' Toggles the clicked checkbox by hand, since the handler runs on every click in
            ' column 0 rather than on a value change.
            Dim val As Boolean = Not Me.DataGridView1_ResList.Rows(e.RowIndex).Cells("Checked").Value
            Me.DataGridView1_ResList.Rows(e.RowIndex).Cells("Checked").Value = val
            If val Then
                Me.ResSelected = pj.Resources(CLng(DataGridView1_ResList.Rows(e.RowIndex).Cells("ResID").Value))
                ' Unchecks every other row, so at most one row stays checked and matches
                ' ResSelected.
                For Each row As DataGridViewRow In Me.DataGridView1_ResList.Rows
                    If row.Index <> e.RowIndex Then
                        row.Cells("Checked").Value = False
                    End If
                Next
                Me.Button1_Choose.Enabled = True
            Else
                Me.ResSelected = Nothing
                Me.Button1_Choose.Enabled = False
            End If
        End If
    End Sub

    Private Sub Button1_Choose_Click(sender As Object, e As EventArgs) Handles Button1_Choose.Click
        choiceMade = True
        Me.Close()
    End Sub

    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button2_Cancel.Click
        Me.ResSelected = Nothing
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets ResSelected to Nothing first so that a cancelled creation dialog leaves no earlier
    ''' choice behind; the form closes only when a resource came back.
    ''' </summary>
    Private Sub Button2_CreateNew_Click(sender As Object, e As EventArgs) Handles Button2_CreateNew.Click
        If Not Me.pj Is Nothing Then
            ResSelected = Nothing
            Using cSubSC = New DALREBEX_CreatingLocResSC(pj)
                cSubSC.ShowDialog()
                If cSubSC.resHasBeenCreated Then
                    ResSelected = cSubSC.CreatedLocResSC
                End If
            End Using
            If Not ResSelected Is Nothing Then
                choiceMade = True
                Me.Close()
            End If
        End If
    End Sub

    Private Sub DataGridView1_ResList_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_ResList.CellDoubleClick
        If e.RowIndex <> -1 Then
            Try
                ' A failed lookup by ID is caught and leaves ResSelected Nothing, which keeps the
                ' form open.
                Me.ResSelected = pj.Resources(CLng(DataGridView1_ResList.Rows(e.RowIndex).Cells("ResID").Value))
            Catch
                Me.ResSelected = Nothing
            End Try
            If Not Me.ResSelected Is Nothing Then
                choiceMade = True
                Me.Close()
            End If
        End If
    End Sub

    Private Sub ChooseSubcontractor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not choiceMade Then
            Me.ResSelected = Nothing
        End If
    End Sub
End Class
