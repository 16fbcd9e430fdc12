' Edits the list of acts kept on one task of the current project, either the outgoing or the
' incoming set as chosen by Label4_INOUT, for the task whose number is in Label3_TaskID. Each act
' is a record of four fields (cost, number, date, FV) joined by ", ", and records are joined by
' "|". OUT keeps them in Text26 with totals in Number18 and Number12, and IN keeps them in Text27
' with Number19 and Number13. Cell validation writes straight into the task: an edited row that
' maps to a stored record rewrites that record, and a new row is appended once all its cells are
' filled. Deleting rows rebuilds the text without them. CellBeginEdit arms ChangeProcessingAllowed
' and validation clears it, so only cells that were really edited reach the task.
Imports Microsoft.Office.Interop

Public Class ActsManager
    ''' <summary>
    ''' Set by CellBeginEdit, and cleared at the end of each validation and before a new-row cell is
    ''' committed. CellValidating does nothing while it is False, so moving through cells without
    ''' editing them changes no stored act.
    ''' </summary>
    Public ChangeProcessingAllowed As Boolean
    ''' <summary>
    ''' True only after the Cancel button; OK leaves it False. Edits are already written to the task
    ''' during validation, so this form undoes nothing itself and the flag only reports which button
    ''' closed it.
    ''' </summary>
    Public ActsEditingCancel As Boolean

    Private Sub ActsManager_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.AutoSize = False
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.Dpi
        Me.SplitContainer1.AutoScaleMode = Windows.Forms.AutoScaleMode.Inherit
        Me.SplitContainer2.AutoScaleMode = Windows.Forms.AutoScaleMode.Inherit

        ' The left panel must be at least as wide as all visible columns plus the row header, so
        ' the grid needs no horizontal scroll bar, which is switched off below.
        Dim PanelMinWidth As Integer = 0
        For Each col As DataGridViewColumn In DataGridView1_Acts.Columns
            If col.Visible Then PanelMinWidth += col.Width
        Next
        PanelMinWidth += DataGridView1_Acts.TopLeftHeaderCell.Size.Width
        SplitContainer1.Panel1MinSize = PanelMinWidth
        DataGridView1_Acts.ScrollBars = ScrollBars.Vertical

        ' Scale factor of the current DPI against the 96 DPI baseline: at 144 DPI it is 1.5, so
        ' Panel2MinSize, the 20-pixel margins and the 200-pixel minimum height grow by half.
        Dim mashtab As Decimal = Me.CurrentAutoScaleDimensions.Width / 96
        ' Width is the left panel, the splitter, the scaled right-panel minimum and 20 pixels.
        ' MaximumSize uses the same width, so the form can only be resized vertically, up to an
        ' unscaled 600 pixels.
        Me.MinimumSize = New Size(PanelMinWidth + SplitContainer1.SplitterWidth + SplitContainer1.Panel2MinSize * mashtab + 20, 200 * mashtab)
        Me.Width = Me.MinimumSize.Width
        Me.MaximumSize = New Size(Me.MinimumSize.Width, 600)

        ' The splitter sits where the columns end, so the left panel fits them exactly.
        SplitContainer1.SplitterDistance = PanelMinWidth
        ' Leaves the lower panel of SplitContainer2 its minimum size plus the splitter and 20
        ' pixels, all scaled, at the bottom of the current height.
        SplitContainer2.SplitterDistance = Me.Height - (20 + SplitContainer2.SplitterWidth + SplitContainer2.Panel2MinSize) * mashtab
    End Sub

    Private Sub Button1_OK_Click(sender As Object, e As EventArgs) Handles Button1_OK.Click
        ' Closes the active form, which is this dialog while its button is being clicked;
        ' ActsEditingCancel stays False.
        ActiveForm.Close()
    End Sub

    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button2_Cancel.Click
        ActsEditingCancel = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Raised when the grid can't turn typed text into a column's value; after the message the
    ''' event is cancelled, so the grid does not go on with the failed value.
    ''' </summary>
    Private Sub DataGrid_CellValueError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1_Acts.DataError
        MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat, MsgBoxStyle.Exclamation)
        e.Cancel = True
        ' Mono ends the edit again when the message gives the focus back, so there it is given up.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then DataGridView1_Acts.CancelEdit()
    End Sub

    Private Sub DataGrid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView1_Acts.CellBeginEdit
        ' Arms the checks in CellValidating for this edit only; see ChangeProcessingAllowed.
        ChangeProcessingAllowed = True
    End Sub

    ''' <summary>
    ''' Takes one of two paths. A row that has a stored record is rewritten field by field from the
    ''' typed value. Any other row is checked cell by cell and appended as a new record once
    ''' complete. Either path recomputes both totals and writes them with the text, or cancels the
    ''' event so the cell stays in edit.
    ''' </summary>
    Private Sub DataGrid_CellValueValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridView1_Acts.CellValidating
        Dim OldList As String = ""
        Dim NewList As String = ""
        If ChangeProcessingAllowed Then
            Try
                'отсеиваем все значения, кроме текущей стоки
                Dim OldStringsActs() As String
                ' Any Label4_INOUT text other than OUT or IN leaves OldList empty, so the new-row
                ' path is taken.
                Select Case Label4_INOUT.Text
                    Case "OUT"
                        OldList = CurPj.Tasks(CInt(Label3_TaskID.Text)).Text26
                    Case "IN"
                        OldList = CurPj.Tasks(CInt(Label3_TaskID.Text)).Text27
                End Select
                OldStringsActs = Split(OldList, "|")
                Dim CellFormatError As Boolean = False

                ' Split("", "|") returns one empty element, so without the OldList check the first
                ' act of an empty list would be taken as an edit of record 0. Rows at or past the
                ' stored record count are new rows.
                If OldStringsActs.Count > e.RowIndex And OldList <> "" Then
                    'создаем массив строк с учетом изменяемого значения и сборкой
                    Dim newActs As String
                    Dim AnAct As String()
                    ' Only record RowIndex is rebuilt; all other records stay as stored.
                    For j As Int16 = 0 To OldStringsActs.Count - 1
                        If j = e.RowIndex Then
                            ' A four-field record gives AnAct(0) for cost through AnAct(3) for FV,
                            ' and the column index picks the field to replace; a record with fewer
                            ' fields than that index is left unchanged.
                            AnAct = Split(OldStringsActs(j), ", ")
                            newActs = ""
                            For i As Int16 = 0 To AnAct.Count - 1
                                If i = e.ColumnIndex Then
                                    Select Case i
                                        Case 0 'ActCost
                                            Dim val As Double
                                            ' The cost is stored as the plain parsed number,
                                            ' without any currency symbol.
                                            If PPInterop.ParseNumber(e.FormattedValue.ToString, val) Then
                                                AnAct(i) = val.ToString
                                            Else
                                                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Cost_Acts)
                                                CellFormatError = True
                                            End If
                                        Case 1 'ActNumber
                                            'отсеиваем неправильные знаки
                                            Dim SepChar As Char = Trim(", ")
                                            Dim EndOfStrChar As Char = Trim("|")  'перевод строки
                                            Dim CurString As String = e.FormattedValue.ToString
                                            For c = 0 To CurString.Length - 1
                                                Dim ch As Char = CurString.Chars(c)
                                                If ch = SepChar Or ch = EndOfStrChar Then
                                                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsMngr_CellValid_sep, SepChar, EndOfStrChar))
                                                    CellFormatError = True
                                                    Exit For
                                                End If
                                            Next
                                            If Not CellFormatError Then
                                                AnAct(i) = e.FormattedValue.ToString
                                            End If
                                        Case 2 'ActDate
                                            Dim d As Date
                                            ' Parsed in CurCulture and stored as a short date
                                            ' string in the current culture's format, the same
                                            ' form the new-row path writes.
                                            If Date.TryParse(e.FormattedValue.ToString, CurCulture, Globalization.DateTimeStyles.None, d) Then
                                                AnAct(i) = d.ToShortDateString
                                            Else
                                                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Date_Acts)
                                                CellFormatError = True
                                            End If
                                        Case 3 'ActFV
                                            Dim val As Double
                                            ' FV is parsed in the current culture and stored as
                                            ' the plain number.
                                            If Double.TryParse(e.FormattedValue.ToString, val) Then
                                                AnAct(i) = val.ToString
                                            Else
                                                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_FV_Acts)
                                                CellFormatError = True
                                            End If
                                    End Select
                                End If
                                'собираем строки заново
                                If i <> AnAct.Count - 1 Then
                                    newActs &= AnAct(i) & ", "
                                Else
                                    newActs &= AnAct(i)
                                End If
                            Next i
                            OldStringsActs(j) = newActs
                        End If
                    Next j
                    'собираем строку Act в общую строку
                    If Not CellFormatError Then
                        Dim totalCost As Double = 0
                        Dim totalFV As Double = 0
                        Dim manyrows() As String
                        ' Records are split and joined again unchanged, so that the totals can be
                        ' summed over all of them on the way.
                        For j As Int16 = 0 To OldStringsActs.Count - 1
                            manyrows = Split(OldStringsActs(j), ", ")
                            For i As Int16 = 0 To manyrows.Count - 1
                                If i <> manyrows.Count - 1 Then
                                    NewList &= manyrows(i) & ", "
                                Else
                                    NewList &= manyrows(i)
                                End If
                            Next

                            ' The cost is the text before the first character of CurrencySymbol.
                            ' With symbol "$", a field "1500 $" gives "1500 " and so 1500, while a
                            ' plain "1500" has nothing to split and is read whole. FV is field 3,
                            ' so each record must have four fields.
                            totalCost += CDbl(Split(manyrows(0), CurPj.CurrencySymbol.First).First)
                            totalFV += CDbl(manyrows(3))
                            If j <> OldStringsActs.Count - 1 Then NewList &= "|"
                        Next j
                        ' Text and both totals are written in one block; a failure shows a message
                        ' and refuses the cell.
                        Try
                            Select Case Label4_INOUT.Text
                                Case "OUT"
                                    CurPj.Tasks(CInt(Label3_TaskID.Text)).Text26 = NewList
                                    CurPj.Tasks(CInt(Label3_TaskID.Text)).Number18 = totalCost
                                    CurPj.Tasks(CInt(Label3_TaskID.Text)).Number12 = totalFV
                                Case "IN"
                                    CurPj.Tasks(CInt(Label3_TaskID.Text)).Text27 = NewList
                                    CurPj.Tasks(CInt(Label3_TaskID.Text)).Number19 = totalCost
                                    CurPj.Tasks(CInt(Label3_TaskID.Text)).Number13 = totalFV
                            End Select
                            Label1.Text = Format(totalCost, String.Format("# ##0.00 {0}", CurPj.CurrencySymbol))
                            Label3_ActsFV.Text = totalFV.ToString
                        Catch ex As Exception
                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsMngr_save_ex, vbCrLf), MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.ActsMngr_save_ex_title)
                            e.Cancel = True
                        End Try
                    Else
                        e.Cancel = True
                    End If
                Else
                    ' The edited column is checked against e.FormattedValue because its Value
                    ' still holds the old content. Every other column is only checked for being
                    ' filled.
                    Dim AllCellsFilled As Boolean = True
                    For i As Int16 = 0 To DataGridView1_Acts.ColumnCount - 1
                        If i = e.ColumnIndex Then
                            Select Case i
                                Case 0 'ActCost
                                    Dim val As Double
                                    ' On this path values are only checked, not normalized; what
                                    ' gets stored is the committed cell Value.
                                    If Not PPInterop.ParseNumber(e.FormattedValue, val) Then
                                        MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Cost_Acts)
                                        CellFormatError = True
                                    End If
                                Case 1 'ActNumber
                                    'отсеиваем неправильные знаки
                                    Dim SepChar As Char = Trim(", ")
                                    Dim EndOfStrChar As Char = Trim("|")  'перевод строки
                                    Dim CurString As String = e.FormattedValue.ToString
                                    For c = 0 To CurString.Length - 1
                                        Dim ch As Char = CurString.Chars(c)
                                        If ch = SepChar Or ch = EndOfStrChar Then
                                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsMngr_CellValid_sep, SepChar, EndOfStrChar))
                                            CellFormatError = True
                                            Exit For
                                        End If
                                    Next
                                Case 2 'ActDate
                                    Dim d As Date
                                    If Not Date.TryParse(e.FormattedValue.ToString, CurCulture, Globalization.DateTimeStyles.None, d) Then
                                        MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Date_Acts)
                                        CellFormatError = True
                                    End If
                                Case 3 'ActFV
                                    Dim val As Decimal
                                    If Not Decimal.TryParse(e.FormattedValue.ToString, val) Then
                                        MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_FV_Acts)
                                        CellFormatError = True
                                    End If
                            End Select
                            ' Commit the edited cell now so that its Value, read below when
                            ' building the row, already holds the new text. Mono's CommitEdit raises
                            ' CellValidating again, which the cleared flag lets pass.
                            If Not CellFormatError Then ChangeProcessingAllowed = False : DataGridView1_Acts.CommitEdit(DataGridViewDataErrorContexts.Commit)
                        Else
                            ' An empty cell anywhere in the row postpones storing, so the act is
                            ' appended on the validation that fills its last empty cell.
                            If DataGridView1_Acts.Rows(e.RowIndex).Cells(i).Value Is Nothing Then AllCellsFilled = False
                        End If
                    Next i

                    If Not CellFormatError Then
                        If AllCellsFilled Then
                            Dim Cost As Double = 0
                            Dim FV As Double = 0
                            ' Builds the record from the row's cells in column order. Column
                            ' ColumnCount - 2 is the date, written in short date form as on the
                            ' edit path, and the last column closes the record without a
                            ' separator.
                            For i As Int16 = 0 To DataGridView1_Acts.ColumnCount - 1
                                If i <> DataGridView1_Acts.ColumnCount - 1 Then
                                    If i = DataGridView1_Acts.ColumnCount - 2 Then
                                        NewList &= String.Format("{0}{1}", CDate(DataGridView1_Acts.Rows(e.RowIndex).Cells(i).Value).ToShortDateString, ", ")
                                    Else
                                        NewList &= String.Format("{0}{1}", DataGridView1_Acts.Rows(e.RowIndex).Cells(i).Value, ", ")
                                    End If
                                Else
                                    NewList &= DataGridView1_Acts.Rows(e.RowIndex).Cells(i).Value.ToString
                                End If
                            Next i
                            ' Totals are summed from every grid row rather than from the stored
                            ' text; rows whose cost or FV cell is empty add nothing to that total.
                            For i As Int16 = 0 To DataGridView1_Acts.Rows.Count - 1
                                If DataGridView1_Acts.Rows(i).Cells(0).Value IsNot Nothing Then
                                    Cost += CDbl(Split(DataGridView1_Acts.Rows(i).Cells(0).Value.ToString, CurPj.CurrencySymbol.First).First)
                                End If
                                If DataGridView1_Acts.Rows(i).Cells(3).Value IsNot Nothing Then
                                    FV += DataGridView1_Acts.Rows(i).Cells(3).Value
                                End If
                            Next
                            Try
                                Select Case Label4_INOUT.Text
                                    Case "OUT"
                                        ' The joined text must stay under 256 characters. With 240
                                        ' stored characters and a 20-character record, 240 + 1 +
                                        ' 20 = 261, so the act is refused and the cell stays in
                                        ' edit. The "|" is counted even when nothing is stored
                                        ' yet.
                                        If (CurPj.Tasks(CInt(Label3_TaskID.Text)).Text26 & "|" & NewList).Length < 256 Then
                                            ' A separator goes in only when acts already exist, so
                                            ' the first act is stored without a leading "|".
                                            If OldList <> "" Then CurPj.Tasks(CInt(Label3_TaskID.Text)).Text26 &= "|"
                                            CurPj.Tasks(CInt(Label3_TaskID.Text)).Text26 &= NewList
                                            CurPj.Tasks(CInt(Label3_TaskID.Text)).Number18 = Cost
                                            CurPj.Tasks(CInt(Label3_TaskID.Text)).Number12 = FV
                                            Label1.Text = Format(Cost, "#,###,##0.00 " & CurPj.CurrencySymbol)
                                            Label3_ActsFV.Text = FV.ToString
                                        Else
                                            MsgBox(My.Resources.DALREBEXLoc_messages.ActsMngr_CellValid_OUT, MsgBoxStyle.Critical)
                                            e.Cancel = True
                                        End If
                                    Case "IN"
                                        If (CurPj.Tasks(CInt(Label3_TaskID.Text)).Text27 & "|" & NewList).Length < 256 Then
                                            If OldList <> "" Then CurPj.Tasks(CInt(Label3_TaskID.Text)).Text27 &= "|"
                                            CurPj.Tasks(CInt(Label3_TaskID.Text)).Text27 &= NewList
                                            CurPj.Tasks(CInt(Label3_TaskID.Text)).Number19 = Cost
                                            CurPj.Tasks(CInt(Label3_TaskID.Text)).Number13 = FV
                                            Label1.Text = Format(Cost, "#,###,##0.00 " & CurPj.CurrencySymbol)
                                            Label3_ActsFV.Text = FV.ToString
                                        Else
                                            MsgBox(My.Resources.DALREBEXLoc_messages.ActsMngr_CellValid_IN, MsgBoxStyle.Critical)
                                            e.Cancel = True
                                        End If
                                End Select
                            Catch ex As Exception
                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsMngr_save_ex, vbCrLf), MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.ActsMngr_save_ex_title)
                            End Try
                        End If
                    Else
                        e.Cancel = True
                    End If
                End If

                ' Mono ends a refused edit again, unchecked, when the message gives the focus back:
                ' there it is given up.
                If e.Cancel AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then DataGridView1_Acts.CancelEdit()
                ' Cleared after every pass, so a later validation of the same cell without a new
                ' edit skips all of this.
                ChangeProcessingAllowed = False

            Catch ex As Exception
                ' Other exceptions, such as a task number CInt can't read or a cost CDbl can't
                ' read, are shown through ShowException, and e.Cancel keeps whatever value it had.
                ShowException(ex, My.Resources.DALREBEXLoc_messages.ActsMngr_CellValid_ex)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Asks before the user removes a row. No keeps it; Yes lets RowsRemoved take the matching
    ''' records out of the task.
    ''' </summary>
    Private Sub DataGrid_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles DataGridView1_Acts.UserDeletingRow
        If MsgBox(My.Resources.DALREBEXLoc_messages.ActsMngr_UserDelete, MsgBoxStyle.YesNo, My.Resources.DALREBEXLoc_messages.UserDelete_title) = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the stored text without the removed records, taking grid row i to be record i, and
    ''' recomputes both totals from the records that remain.
    ''' </summary>
    Private Sub DataGrid_RowsDeleted(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DataGridView1_Acts.RowsRemoved
        Dim OldList As String = ""
        Dim NewList As String = ""
        ' A user's deletion leaves the new row below. Rows removed with none after them are that
        ' new row, or all rows, which Mono removes itself when it makes the grid's handle and when
        ' the dialog is disposed: they leave the stored acts as they are.
        If e.RowIndex >= DataGridView1_Acts.Rows.Count Then Exit Sub
        Select Case Label4_INOUT.Text
            Case "OUT"
                OldList = CurPj.Tasks(CInt(Label3_TaskID.Text)).Text26
            Case "IN"
                OldList = CurPj.Tasks(CInt(Label3_TaskID.Text)).Text27
        End Select
        ' With nothing stored there is nothing to remove, and the totals and labels stay as they
        ' are.
        If OldList <> "" Then
            Dim cnt As Int16
            Dim manyrows() As String
            Dim oldActs() As String
            oldActs = Split(OldList, "|")
            Dim Cost As Double = 0
            Dim FV As Double = 0
            cnt = 0
            For j As Int16 = 0 To oldActs.Count - 1
                ' Keeps the records outside the removed range: with "A|B|C", RowIndex 1 and
                ' RowCount 1, only j = 0 and j = 2 pass, giving "A|C".
                If j < e.RowIndex Or j > e.RowIndex + e.RowCount - 1 Then 'восстанавливаем старые строки начиная со следующей за удаляемой
                    cnt += 1
                    ' cnt counts kept records, so "|" goes only between them and never before the
                    ' first.
                    If cnt <> 1 Then NewList &= "|"
                    manyrows = Split(oldActs(j), ", ")
                    For i As Int16 = 0 To manyrows.Count - 1
                        If i <> manyrows.Count - 1 Then
                            NewList &= manyrows(i) & ", "
                        Else
                            NewList &= manyrows(i)
                        End If
                    Next
                    ' The cost is read the same way as in CellValidating: the text before the
                    ' first character of CurrencySymbol.
                    Cost += CDbl(Split(manyrows(0), CurPj.CurrencySymbol.First).First)
                    FV += CDbl(manyrows(3))
                End If
            Next j
            ' The labels are updated before the write, so they show the new totals even if storing
            ' fails.
            Label1.Text = Format(Cost, String.Format("#,###,##0.00 {0}", CurPj.CurrencySymbol))
            Label3_ActsFV.Text = FV.ToString
            ' When every record is removed, NewList is empty, so the text is cleared and both
            ' totals become 0.
            Try
                Select Case Label4_INOUT.Text
                    Case "OUT"
                        CurPj.Tasks(CInt(Label3_TaskID.Text)).Text26 = NewList
                        CurPj.Tasks(CInt(Label3_TaskID.Text)).Number18 = Cost
                        CurPj.Tasks(CInt(Label3_TaskID.Text)).Number12 = FV
                    Case "IN"
                        CurPj.Tasks(CInt(Label3_TaskID.Text)).Text27 = NewList
                        CurPj.Tasks(CInt(Label3_TaskID.Text)).Number19 = Cost
                        CurPj.Tasks(CInt(Label3_TaskID.Text)).Number13 = FV
                End Select
            Catch ex As Exception
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsMngr_save_ex, vbCrLf), MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.ActsMngr_save_ex_title)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' One act's four values, in the same order as the grid columns and the fields of a stored
    ''' record.
    ''' </summary>
    Public Structure Act
        Public ActCost As Double
        Public ActNumber As String
        Public ActDate As Date
        Public ActFV As Double
    End Structure
End Class
