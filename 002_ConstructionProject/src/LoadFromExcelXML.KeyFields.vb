' Reads formulas from a template workbook, and builds the field and key data used to match
' worksheet grid rows with tasks of the active MS Project project. Field titles in the grid's key
' and header areas are resolved to Project field constants. The key columns then become an ordered
' list of key fields. Each data row's key cells are joined with vbCr, and the same kind of string
' is built from each project task, so rows and tasks compare as plain strings.
' FillFieldsDictionary must run before FillKeyFieldsList, and that must run before
' FillKeysDictionary and FillMPPKeys, since these read _fieldsDictionary and _keyFields.
Imports Microsoft.Office.Interop
Imports ConstructionProject.ExcelDocument

Partial Class LoadFromExcelXML
    Inherits System.Windows.Forms.Form


    Public Sub LoadFormulasFromTemplate(ByVal templateDoc As ExcelDocument.ExcelDoc)
        ' The result is cleared first, so each early exit below (no template, no workbook, no "TS"
        ' sheet, no Unique_ID range) leaves it empty rather than stale.
        FormulasFromTemplate.Clear()

        If templateDoc Is Nothing Then Exit Sub

        Dim wb As ExcelDocument.ExcelBook = templateDoc.WorkBook

        If wb Is Nothing Then Exit Sub

        ' If several sheets are named "TS", the last one found is used.
        _excelSheet = Nothing
        For Each sh As ExcelDocument.XSheet In wb.Sheets
            If sh.Name = "TS" Then
                _excelSheet = sh
            End If
        Next

        If _excelSheet Is Nothing Then
            Exit Sub
        End If

        Dim UID_IDX As Integer = -1

        ' Maps a column index to the names of every named range whose top-left cell lies in that
        ' column; Unique_ID is kept apart as the row-key column.
        Dim FormulaeIndex As New Dictionary(Of Integer, List(Of String))

        For Each r As ExcelDocument.NamedRange In wb.NamedRanges
            Dim cidx As Integer = r.TopPart.TopLeft.x
            If r.Name = "Unique_ID" Then
                UID_IDX = cidx
            Else
                Dim Formulas As List(Of String)
                If FormulaeIndex.ContainsKey(cidx) Then
                    Formulas = FormulaeIndex(cidx)
                Else
                    Formulas = New List(Of String)
                    FormulaeIndex.Add(cidx, Formulas)
                End If
                Formulas.Add(r.Name)
            End If
        Next

        If UID_IDX = -1 Then Exit Sub

        Dim RowsIndex As New Dictionary(Of Integer, String)

        ' A non-ID cell is recorded only if the Unique_ID cell of its row came earlier in this
        ' loop; otherwise RowsIndex lacks the row and the cell is skipped.
        For Each c As ExcelDocument.XCell In _excelSheet.Cells
            Dim rowIDX As Integer = c.Coors.y
            Dim colIDX As Integer = c.Coors.x
            If colIDX = UID_IDX Then
                ' Only the first row holding a given ID is indexed, so cells of later rows
                ' repeating that ID are not read.
                If Not RowsIndex.ContainsValue(c.Value.ToString) Then
                    RowsIndex.Add(rowIDX, c.Value.ToString)
                End If
            Else
                If RowsIndex.ContainsKey(rowIDX) Then
                    Dim taskUID As String = RowsIndex.Item(rowIDX)
                    Dim len As Dictionary(Of String, String)
                    If FormulasFromTemplate.ContainsKey(taskUID) Then
                        len = FormulasFromTemplate.Item(taskUID)
                    Else
                        len = New Dictionary(Of String, String)
                        FormulasFromTemplate.Add(taskUID, len)
                    End If

                    If FormulaeIndex.ContainsKey(colIDX) Then
                        Dim fNames As List(Of String) = FormulaeIndex.Item(colIDX)
                        For Each s As String In fNames
                            ' The result maps task UID to (range name -> cell formula), one entry
                            ' per range name anchored in the cell's column.
                            len.Add(s, c.Formula)
                        Next
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Header titles are first translated through _fieldSchemaDictionary; a title with no entry is
    ''' used as written.
    ''' </summary>
    Private Sub FillFieldsDictionary()
        For Each ca As CellsArea.CellsSimpleArea In _keyColumns.Areas
            For rowIdx As Integer = ca.TopR To ca.BottomR
                For colIdx As Integer = ca.LeftC To ca.RightC
                    Dim cell As System.Windows.Forms.DataGridViewCell = Me.Worksheet.Rows(rowIdx).Cells(colIdx)
                    AddFieldToDictionary(cell.Value.ToString)
                Next
            Next
        Next
        For Each ca As CellsArea.CellsSimpleArea In _headersToLoad.Areas
            For rowIdx As Integer = ca.TopR To ca.BottomR
                For colIdx As Integer = ca.LeftC To ca.RightC
                    Dim cell As System.Windows.Forms.DataGridViewCell = Me.Worksheet.Rows(rowIdx).Cells(colIdx)
                    Dim tmpStr As String = String.Empty
                    _fieldSchemaDictionary.TryGetValue(CStr(cell.Value), tmpStr)
                    ' On a miss, TryGetValue sets tmpStr to Nothing, so the raw header text is
                    ' used instead.
                    If tmpStr Is Nothing Then tmpStr = CStr(cell.Value)
                    AddFieldToDictionary(tmpStr)
                Next
            Next
        Next
    End Sub
    Private Sub AddFieldToDictionary(ByVal title As String)
        ' -1 marks the title as unresolved; only positive constants are stored below.
        Dim fConstant As MSProject.PjField = CType(-1, MSProject.PjField)
        Try
            fConstant = PPInterop.application.FieldNameToFieldConstant(title, MSProject.PjFieldType.pjTask)
        Catch ex As Exception
            ' When Project rejects the name and the culture ID is 1049 or 1058, the title is
            ' looked up in the LocalName column and then in LocalNameUA, and the Name found there
            ' is resolved instead.
            If Connect.CultureID = 1049 OrElse Connect.CultureID = 1058 Then
                Dim foundDataRows As DataRow()
                ' Single quotes are doubled so that the title forms a valid DataTable.Select
                ' string literal.
                foundDataRows = PPInterop.PjTaskFields.Select("LocalName='" + title.ToString.Replace("'", "''") + "'")
                If foundDataRows.Length > 0 Then
                    fConstant = PPInterop.application.FieldNameToFieldConstant(CStr(foundDataRows(0)("Name")), MSProject.PjFieldType.pjTask)
                Else
                    foundDataRows = PPInterop.PjTaskFields.Select("LocalNameUA='" + title.ToString.Replace("'", "''") + "'")
                    If foundDataRows.Length > 0 Then
                        fConstant = PPInterop.application.FieldNameToFieldConstant(CStr(foundDataRows(0)("Name")), MSProject.PjFieldType.pjTask)
                    End If
                End If
            End If
        End Try

        ' For a duplicate title, the first constant found is kept.
        If fConstant > 0 And Not _fieldsDictionary.ContainsKey(title) Then
            _fieldsDictionary.Add(title, fConstant)
        End If
    End Sub
    ''' <summary>
    ''' _keyFields follows the order of areas, rows and columns, which also sets the order of parts
    ''' in the keys built by FillMPPKeys. A title missing from _fieldsDictionary makes the lookup
    ''' throw, and that cell is skipped.
    ''' </summary>
    Private Sub FillKeyFieldsList()
        For Each ca As CellsArea.CellsSimpleArea In _keyColumns.Areas
            For rowIdx As Integer = ca.TopR To ca.BottomR
                For colIdx As Integer = ca.LeftC To ca.RightC
                    Dim cell As System.Windows.Forms.DataGridViewCell = Me.Worksheet.Rows(rowIdx).Cells(colIdx)
                    Try
                        _keyFields.Add(_fieldsDictionary.Item(CStr(cell.Value)))
                    Catch ex As Exception
                    End Try
                Next
            Next
        Next
    End Sub
    ''' <summary>
    ''' Each key column adds its text plus vbCr, with a null cell counting as empty. For example,
    ''' "5" and an empty cell give "5" &amp; vbCr &amp; vbCr.
    ''' </summary>
    Private Function KeyFromCells(ByVal rIdx As Integer, ByVal keyColumns As List(Of CellsArea.CellsSimpleArea)) As String
        Dim tmpKey As String = ""
        Dim cellStr As String
        Dim cell As DataGridViewCell
        For Each ca As CellsArea.CellsSimpleArea In keyColumns
            For colIdx As Integer = ca.LeftC To ca.RightC
                cellStr = ""
                cell = Me.Worksheet.Rows(rIdx).Cells(colIdx)
                If cell.Value IsNot Nothing Then
                    cellStr = CStr(cell.Value)
                End If
                tmpKey &= cellStr & vbCr
            Next
        Next
        Return tmpKey
    End Function
    Private Function keyEmpty(ByVal key As String) As Boolean
        ' Only vbCr is trimmed, so a key made only of separators means every key cell was empty; a
        ' space still counts as content.
        Return (key.Trim(vbCr.ToCharArray) = "")
    End Function
    ''' <summary>
    ''' Because And does not short-circuit, _keyFields.Item(0) is always read, and it throws if
    ''' _keyFields is empty.
    ''' </summary>
    Private Function IsProjSumTaskKey(key As String) As Boolean
        'поиск суммарной задачи проекта, а не на суммарность задачи проекта
        Return (_keyFields.Item(0) = MSProject.PjField.pjTaskUniqueID And key.StartsWith("0" + vbCr))
    End Function
    Private Sub FillKeysDictionary()
        ' Data starts one row below the top of the first key area and runs to the grid's last row
        ' index.
        _dataBeginRow = _keyColumns.Areas(0).TopR + 1
        _dataEndRow = Me.Worksheet.Rows.Count - 1
        Dim key As String
        Dim keyRes As String
        For rIdx As Integer = _dataBeginRow To _dataEndRow
            key = KeyFromCells(rIdx, _keyColumns.Areas)
            keyRes = KeyFromCells(rIdx, _keyResColumns.Areas)
            ' Rows whose key is empty and the project summary task row are skipped; each kept row
            ' records its task key, its resource key and its grid row.
            If Not keyEmpty(key) And Not IsProjSumTaskKey(key) Then
                _taskResExKeyList.Add(New TaskResourceExcelKeys() With {.TaskUid = key, .ResourceUid = keyRes, .ExcelRowIndex = rIdx})
            End If
        Next
    End Sub
    Private Sub FillMPPKeys()
        Dim keyStr As String
        ' Null entries in the Tasks collection are filtered out before casting.
        For Each t As Microsoft.Office.Interop.MSProject.Task In PPInterop.application.ActiveProject.Tasks.Cast(Of Object).Select(Function(t1) CType(t1, Microsoft.Office.Interop.MSProject.Task)).Where(Function(t1) t1 IsNot Nothing)
            ' The key has the same layout as KeyFromCells, with field values in _keyFields order,
            ' each followed by vbCr. For example, UniqueID 12 and Name "Build" give "12" & vbCr &
            ' "Build" & vbCr.
            keyStr = _keyFields.Aggregate("", Function(res, fConst) res & CStr(t.GetField(fConst)) & vbCr)
            _mppKeys.Add(keyStr)
        Next
    End Sub

End Class
