' Builds a resource list from an estimate file and lets the user mark favorite resources and add
' them to the active project's resource sheet. The Load handler reads the file once, merging
' resources with the same key into one table row and summing their costs, and computes the
' estimate's total cost in allSmetaCost. The grid handlers use that total to show the share of
' cost taken by the marked favorites. The OK handler copies the marked rows and passes each of
' them to a ResManager for the active project.
Namespace Smeta
''' <summary>
''' Форма со списком избранных ресурсов для возможности их 
''' последующего добавления в график ресурсов текущего проекта
''' </summary>
Public Class FavoriteResources
    Private debugger As SmetaDebug
    ''' <summary>
    ''' Sequential reader over the estimate file; it is opened in the constructor and closed at the
    ''' end of the Load handler.
    ''' </summary>
    Private ar As ARPS
    ''' <summary>
    ''' Total estimate cost, filled by the Load handler and divided into by the percent column and
    ''' the favorite-share label.
    ''' </summary>
    Private allSmetaCost As Double = 0.0#

    Public Sub New(ByRef pPath As String, ByRef DBG As SmetaDebug)
        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()
        ar = New ARPS(pPath, Nothing)
        debugger = DBG
        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
    End Sub


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Try
            ' The filter is narrowed to marked rows only long enough to copy them; the old filter
            ' is put back when nothing is marked.
            Dim oldFilter As String = ResourcesView.RowFilter
            ResourcesView.RowFilter = "isFavoriteResource='Да'"
            Dim dt As DataTable = ResourcesView.ToTable("Favorites")
            If dt.Rows.Count = 0 Then
                ResourcesView.RowFilter = oldFilter
                MsgBox("Не выбрано ни одного ресурса")
                Exit Sub
            End If

            If PPInterop.application.ActiveProject Is Nothing Then
                MsgBox("Не открыт проект, в который избранные ресурсы будут добавлены")
                Exit Sub
            End If

            Dim rm As New ResManager(SM.Smeta.replaceSymbol, "Code", Nothing)

            For Each r As DataRow In dt.Rows
                ' A row whose Type equals the third entry of the type names becomes a material
                ' resource, and every other row becomes a work resource.
                rm.AddResource(r.Item("Code"), r.Item("Name"),
                               IIf(r.Item("Type") = ARPSScheme.Resource.TypeNames(2), Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial, Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork),
                               r.Item("Price_Norm"), r.Item("Type"), r.Item("Measure"), False)
            Next
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As ResManager.IndexException
            MsgBox("Загрузка невозможна, так как текущий проект содержит ресурсы с пустыми кодами")
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FavoriteResources_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            allSmetaCost = 0.0#
            ' The keys array is reused for every record and holds one value per primary-key
            ' column, in the same order as the key.
            Dim pkLen As Integer = Me.ResourcesTable.PrimaryKey.Length
            Dim keys(pkLen - 1) As Object

            'объем работ текущего задания
            Dim workVolume As Double
            'Сохраняем во временные переменные стоимость трудозатрат
            'и материалов заголовка таблички/главы
            Dim work As Double = 0.0#
            Dim chapterMaterial As Double = 0.0#
            'стоимость текущего ресурса
            Dim cost As Double = 0.0#

            Try
            While True
                'читаем имеющиеся ресурсы/работы в исходном пзу
                Dim rec As ARPSScheme.Record
                rec = ar.ReadNext

                'подсчет общей стоимости по смете
                If rec Is Nothing OrElse rec.Type = ARPSScheme.RecordType.Task OrElse rec.Type = ARPSScheme.RecordType.Chapter Then
                    If chapterMaterial = 0.0# Then
                        allSmetaCost += work
                        work = 0.0#
                    End If
                End If

                If rec Is Nothing Then
                    Exit While
                End If

                Dim res As ARPS.Resource = Nothing
                Select Case rec.Type
                    Case ARPSScheme.RecordType.Task
                        Dim pos As ARPS.Position = rec
                        If pos.PosIsResource Then
                            res = New ARPSScheme.Resource(pos, 1.0)
                        Else
                            'считаем стоимость работы - зарплата на единицу объема * объем + мат. на единицу объема * объем + ЭММ на единицу объема * объем
                            workVolume = pos.WorkVolume
                            ' Example: a salary of 2, a machine cost of 1 and a material cost of 2
                            ' at volume 10 give a work cost of 50. This is only counted if no
                            ' resource comes after it.
                            work = (pos.BasicSalary + pos.MachMechExplCost + pos.MaterialCost) * workVolume
                            'обнуляем стоимость материалов заголовка таблички
                            chapterMaterial = 0.0#
                        End If

                    Case ARPSScheme.RecordType.Res
                        res = rec
                End Select

                If res IsNot Nothing Then
                    Dim r As DataRow
                    r = ResourcesTable.NewRow

                    r.Item("Code") = res.Code
                    r.Item("Measure") = res.Measure
                    r.Item("Name") = res.Name
                    r.Item("Type") = res.TypeName
                    r.Item("Norm") = res.RatePerVolume
                    r.Item("Price_Norm") = res.NormPrice
                    r.Item("Price_Fact") = res.FactPrice
                    r.Item("Price_regional") = res.RegionalPrice

                    'заполняем первичный ключ для текущей строки
                    For i As Integer = 0 To pkLen - 1
                        keys(i) = r.Item(Me.ResourcesTable.PrimaryKey(i).ColumnName)
                    Next

                    'вычисляем стоимость текущей работы (в случае с цепочкой (ресурс - подряд) берется стоимость ресурса Цена * Норма * Объем подряда)
                    cost = r.Item("Norm") * r.Item("Price_Norm") * Math.Abs(IIf(rec.Type = ARPSScheme.RecordType.Task, 1, workVolume))
                    ' Records with the same key are merged into one row, so SumCost collects the
                    ' cost of every occurrence.
                    Dim rRow As DataRow = Me.ResourcesTable.Rows.Find(keys)
                    If rRow Is Nothing Then
                        Me.ResourcesTable.Rows.Add(r)
                        rRow = r
                    End If

                    'Подсчет стоимости ресурса в таблице с избранными ресурсами
                    rRow("SumCost") = rRow("SumCost") + cost

                    'общий подсчет стоимости по смете
                    allSmetaCost += cost
                    'общий подсчет стоимости материалов заголовка таблички/главы
                    chapterMaterial += cost

                    'логируем ресурс для отладки
                    debugger.Log(r, cost)

                End If 'res IsNot Nothing
            End While
            Finally
                ' The reader is closed even if reading or row building throws.
                ar.Close()
            End Try

            ' Values use the "N" number format unless a project is open, in which case they use
            ' the project's currency format.
            Dim smetaCurrencyFormat = "N"
            If PPInterop.application.ActiveProject IsNot Nothing Then
                smetaCurrencyFormat = PPInterop.FormatCurrency()
            End If
            Dim formatStyle As New DataGridViewCellStyle
            formatStyle.Format = smetaCurrencyFormat
            formatStyle.NullValue = Nothing

            Me.SumCost.DefaultCellStyle = formatStyle
            Me.DataGridViewTextBoxColumn5.DefaultCellStyle = formatStyle
            Me.DataGridViewTextBoxColumn6.DefaultCellStyle = formatStyle
            Me.DataGridViewTextBoxColumn7.DefaultCellStyle = formatStyle

            allSumCostLabel.Text = Format(allSmetaCost, smetaCurrencyFormat)

            Try
                If allSmetaCost <> 0 Then
                    ' ToString follows the current culture, so a comma decimal separator is
                    ' replaced with a dot for the expression syntax. Example: 1234,5 becomes
                    ' "SumCost/1234.5". The division is skipped when the total is zero.
                    Me.PctOfSmetaCostDataColumn.Expression = "SumCost/" + allSmetaCost.ToString.Replace(",", ".")
                End If
            Catch ex As Exception
                ' If the expression can't be set, the percent column is hidden.
                Me.PctOfSmetaCost.Visible = False
            End Try

            For Each col As DataGridViewColumn In FavoriteResourcesGridView.Columns
                ' Each grid header is taken from the caption of the table column it is bound to.
                col.HeaderText = Me.ResourcesTable.Columns(col.DataPropertyName).Caption
            Next


            If FavoriteResourcesGridView.Rows.Count > 0 Then
                FavoriteResourcesGridView.CurrentCell = FavoriteResourcesGridView.Rows(0).Cells(0)
                FavoriteResourcesGridView.Select()
            End If

        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try

    End Sub

    Private Sub FavoriteResourcesGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles FavoriteResourcesGridView.CellValueChanged
        ' The check on IsInitialized ignores value changes while the table is still being set up.
        If ResourcesTable.IsInitialized AndAlso e.ColumnIndex = Me.IsFavoriteResourceDataGridViewTextBoxColumn.Index Then
            ResourcesTable.AcceptChanges()
            ' Compute returns DBNull when no row is marked, and that case is treated as zero.
            Dim oFavoriteCost As Object = ResourcesTable.Compute("Sum(SumCost)", "isFavoriteResource='Да'")
            Dim favoriteCost As Double = 0.0#
            If oFavoriteCost IsNot DBNull.Value Then
                favoriteCost = oFavoriteCost
            End If
            Dim favoritePct As Double = 0.0#
            If allSmetaCost <> 0.0# Then
                favoritePct = favoriteCost / allSmetaCost
            End If
            ' The "Percent" format multiplies by 100. Example: 250 out of 1000 is shown as 25.00%.
            favPctLabel.Text = Format(favoritePct, "Percent")
            favCostLabel.Text = Format(favoriteCost, "N")
        End If
    End Sub

    Private Sub FavoriteResourcesGridView_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles FavoriteResourcesGridView.CurrentCellDirtyStateChanged
        ' The check box edit is committed at once, so CellValueChanged recalculates the favorite
        ' totals on each click. Without this, it would only run after the user leaves the cell.
        If ResourcesTable.IsInitialized AndAlso Me.FavoriteResourcesGridView.CurrentCell.ColumnIndex = Me.IsFavoriteResourceDataGridViewTextBoxColumn.Index AndAlso FavoriteResourcesGridView.IsCurrentCellDirty Then
            FavoriteResourcesGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub
End Class
End Namespace
