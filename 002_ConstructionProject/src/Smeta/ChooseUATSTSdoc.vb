' Lists the estimate documents in the shared UASTS.STS_doc collection in a grid and passes the one
' the user picks to UASTS_Main, either to choose resources or to edit estimate parameters,
' depending on the mode given to the constructor. On load the grid is filled, the two radio
' buttons are shown only in edit mode and set from the shared ARPSDoc.DocSettings.SmetaType, and
' the form is sized around the visible grid columns. Confirming a radio-button change writes the
' new type into the settings dataset of every document through the loader. The rbEventDisable flag
' keeps the handlers quiet while code itself changes the buttons.
Imports ConstructionProject.My.Resources
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Project.Server.Library

Namespace Smeta
Friend Class ChooseUATSTSdoc
    ''' <summary>
    ''' Set to True around programmatic radio-button changes so the CheckedChanged handlers return
    ''' without prompting or saving.
    ''' </summary>
    Private rbEventDisable As Boolean = False
    Private ReadOnly _smetaLoader As UASTS
    Private Property _SmetaPj As Project
    Private Property _pj As MSProject.Project
    Private _mode As ActionType
    ''' <summary>
    ''' Decides which UASTS_Main routine SelectDoc calls and whether the type radio buttons appear.
    ''' </summary>
    Enum ActionType
        chooseResources = 0
        editSmetaParameters = 1
    End Enum

    Public Sub New(smetaLoader As Object, prj As Object, _MsPj As MSProject.Project, mode As ActionType)
        _SmetaPj = CType(prj, Project)
        _pj = _MsPj
        _smetaLoader = CType(smetaLoader, UASTS)
        _mode = mode
        ' Both early returns leave the form's controls unbuilt, because InitializeComponent is not
        ' reached.
        If _SmetaPj Is Nothing Then
            Return
        End If

        If UASTS.STS_doc.Count = 0 Then
            Return
        End If
        ' Вызов является обязательным для конструктора форм Windows Forms.
        InitializeComponent()
    End Sub

    Private Sub SetMainTask_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV_Load()

        If _mode = ActionType.chooseResources Then
            rb_Customer.Visible = False
            rb_Ssubcon.Visible = False
        Else
            ' Suppresses the handlers so setting the initial state does not ask the user or save
            ' anything.
            rbEventDisable = True
            rb_Ssubcon.Checked = (ARPSDoc.DocSettings.SmetaType = ESmetaType._IN)
            rb_Customer.Checked = Not rb_Ssubcon.Checked
            rbEventDisable = False
        End If


        Me.AutoSize = False
        Me.AutoScaleMode = AutoScaleMode.Dpi
        SplitContainer1.AutoScaleMode = AutoScaleMode.Inherit
        ' Sums the visible column widths plus the row-header width. For example, 100+80+90 plus a
        ' 40 header gives 310, so the splitter sits at 310 plus its own width plus 4.
        Dim panels23widths As Integer = 0
        For Each Column As DataGridViewColumn In DataGridView1_TaskList.Columns
            If Column.Visible Then panels23widths += Column.Width
        Next
        panels23widths += DataGridView1_TaskList.TopLeftHeaderCell.Size.Width
        SplitContainer1.SplitterDistance = panels23widths + SplitContainer1.SplitterWidth + 4
        SplitContainer1.Panel1MinSize = panels23widths

        DataGridView1_TaskList.ScrollBars = ScrollBars.Vertical

        ' Ratio of the current DPI to 96. At 144 DPI it is 1.5, so the 350 minimum height becomes
        ' 525 and Panel2MinSize grows by the same factor.
        Dim scale As Decimal = CurrentAutoScaleDimensions.Width / 96.0F
        Me.MinimumSize = New Size(
            (panels23widths + SplitContainer1.SplitterWidth) + SplitContainer1.Panel2MinSize * scale + 16,
            350 * scale)

        Me.Width = MinimumSize.Width
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.CenterToParent()
    End Sub

    Private Sub Button1_Set_Click(sender As Object, e As EventArgs) Handles Button1_Set.Click
        ' Only the row of the first selected cell is used.
        If Me.DataGridView1_TaskList.SelectedCells.Count > 0 Then
            SelectDoc(Me.DataGridView1_TaskList.SelectedCells(0).RowIndex)
        End If
    End Sub

    Private Sub DDGV_CellValueDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_TaskList.CellDoubleClick
        ' A header double-click gives RowIndex -1, which matches no row, so SelectDoc exits
        ' without acting.
        SelectDoc(e.RowIndex)
    End Sub

    Private Function DGV_Load() As Boolean
        Try
            For Each Doc As ARPSDoc In UASTS.STS_doc
                ' Top-level documents are not listed. The last value is the ID that SelectDoc
                ' reads back through the DocGUID cell.
                If Not Doc.UASTS_DOCUMS_TopLevel Then
                    DataGridView1_TaskList.Rows.Add(Doc.DocDescr.DocName, Doc.DocNo, Doc.docTotals.Cost, Doc.UASTS_DOCUMS_ID)
                End If
            Next
        Catch ex As Exception
            ' Rows added before the failure stay in the grid. The Load handler ignores the False
            ' result.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "!")
            Return False
        End Try
        Return True
    End Function

    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button2_Cancel.Click
        Me.Close()
    End Sub

    Private Sub SelectDoc(RowIndex As Integer)
        Dim thisDoc As ARPSDoc = Nothing
        For Each lw As DataGridViewRow In DataGridView1_TaskList.Rows
            If lw.Index = RowIndex Then
                ' Only the cell text is lowercased, so a match needs the ID's own string form to
                ' be lowercase. The first match wins.
                Dim slct = From _r As ARPSDoc In UASTS.STS_doc
                     Where lw.Cells("DocGUID").Value.ToString.ToLower = _r.UASTS_DOCUMS_ID.ToString
                     Select _r
                If slct.Count > 0 Then
                    thisDoc = slct(0)
                End If
                Exit For
            End If
        Next
        If thisDoc Is Nothing Then Exit Sub

        Select Case _mode
            Case ActionType.chooseResources
                UASTS_Main.ChooseRes(thisDoc, _smetaLoader, _SmetaPj, _pj)
            Case ActionType.editSmetaParameters
                UASTS_Main.EditSmetaPar(thisDoc, _smetaLoader, _SmetaPj, _pj)
        End Select

    End Sub

    Private Sub rb_Ssubcon_CheckedChanged(sender As Object, e As EventArgs) Handles rb_Ssubcon.CheckedChanged
        If rbEventDisable Then Return

        If rb_Ssubcon.Checked Then
            ' On Cancel both buttons are restored under the flag, so the opposite handler does not
            ' fire its own prompt.
            If MsgBox(messages.UASTS_ChangeSmetaTypeToSubcon, MsgBoxStyle.OkCancel, "!") = MsgBoxResult.Ok Then
                ARPSDoc.DocSettings.SmetaType = ESmetaType._IN
                SaveSmetaType()
            Else
                rbEventDisable = True
                rb_Ssubcon.Checked = False
                rb_Customer.Checked = True
                rbEventDisable = False
            End If
        End If
    End Sub

    Private Sub rb_Customer_CheckedChanged(sender As Object, e As EventArgs) Handles rb_Customer.CheckedChanged
        If rbEventDisable Then Return

        If rb_Customer.Checked Then
            If MsgBox(messages.UASTS_ChangeSmetaTypeToCust, MsgBoxStyle.OkCancel, "!") = MsgBoxResult.Ok Then
                ARPSDoc.DocSettings.SmetaType = ESmetaType._OUT
                SaveSmetaType()
            Else
                rbEventDisable = True
                rb_Customer.Checked = False
                rb_Ssubcon.Checked = True
                rbEventDisable = False
            End If
        End If
    End Sub

    Private Sub SaveSmetaType()
        Try
            ' Every document in STS_doc gets the type, including top-level ones hidden from the
            ' grid.
            For Each sts In UASTS.STS_doc
                Using ds As New dsARPS
                    _smetaLoader.ReadDataSet(ds, sts.UASTS_DOCUMS_ID)
                    Dim settg As dsARPS.SettingsRow
                    ' Reuses the first Settings row, or adds a new one when the dataset has none.
                    If ds.Settings.Rows.Count > 0 Then
                        settg = CType(ds.Settings.Rows(0), dsARPS.SettingsRow)
                    Else
                        settg = ds.Settings.NewSettingsRow
                        ds.Settings.Rows.Add(settg)
                    End If
                    settg.SmetaType = CByte(ARPSDoc.DocSettings.SmetaType)
                    If _smetaLoader IsNot Nothing Then
                        _smetaLoader.SaveDataSet(ds, sts.UASTS_DOCUMS_ID)
                    End If
                End Using
            Next
        Catch ex As Exception
            ' A failure stops the loop. Documents saved earlier keep the new type, and the shared
            ' setting has already been changed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "!")
        End Try
    End Sub
End Class
End Namespace
