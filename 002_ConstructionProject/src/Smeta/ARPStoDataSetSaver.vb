' Copies an estimate document's settings, correction coefficients, limit costs, resources and
' positions into a typed dataset, and copies some resource and position fields from the dataset
' back into the document. Save fills one table per section, each in its own Try block, so an error
' in one section is shown and the later sections still run. Update goes the other way, matching
' dataset rows to document entries by resource Code and position SN, so it only reaches rows
' already in the dataset, such as those Save added.
Imports ConstructionProject.Smeta
Namespace Smeta
''' <summary>
''' интерфейс преобразования сметы ARPS в документ MSP
''' </summary>
Friend Class ARPStoDataSetSaver
    ''' <summary>
    ''' Save reads from this document; Update writes into it, with ds as the other side of both.
    ''' </summary>
    Dim arpsDocument As ARPSDoc
    Dim ds As dsARPS

    Public Sub New(ByVal arpsDocument As ARPSDoc, ByVal ds As dsARPS)
        Me.arpsDocument = arpsDocument
        Me.ds = ds
    End Sub

    Public Sub Save()
        'Настройки
        'CorrCoeffs
        'LimitCosts
        'Resources
        'Positions
        'Объем
        Try
            ' Only the first Settings row gets the id, and only when the document has isUASTS set
            ' and the table has a row; the id is stored upper-cased.
            If arpsDocument.isUASTS AndAlso ds.Settings.Any Then
                ds.Settings.First.SmetaID = arpsDocument.UASTS_DOCUMS_ID.ToString.ToUpper
            End If
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try

        'Коэффициенты
        'Корректирующие
        Try
            ' CorrCoeffs maps keys to lists, so every coefficient in every list becomes one Coeff
            ' row; CByte throws OverflowException for a type, target or operator value outside 0
            ' to 255.
            For Each CoeffList In arpsDocument.CorrCoeffs.Values
                For Each Item In CoeffList
                    Dim Coeff As dsARPS.CoeffRow
                    Coeff = ds.Coeff.NewCoeffRow
                    Coeff.CoeffType = CByte(Item.CoeffType)
                    Coeff.CoeffApplyesTo = CByte(Item.CoeffApplyesTo)
                    Coeff.CoeffOperator = CByte(Item.CoeffOperator)
                    Coeff.Value = Item.Value
                    Coeff.Name = Item.Name
                    Coeff.Justification = Item.Justification
                    ds.Coeff.Rows.Add(Coeff)
                Next
            Next
            ' AcceptChanges marks the added rows Unchanged, so edits made afterwards are the only
            ' pending changes on the table.
            ds.Coeff.AcceptChanges()
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try

        'Лимиты
        Try
            For Each Limit In arpsDocument.LimitCosts
                Dim LimitCost As dsARPS.LimitCostRow
                LimitCost = ds.LimitCost.NewLimitCostRow
                LimitCost.Name = Limit.Name
                LimitCost.Coeff = Limit.Coeff
                LimitCost.Cost = Limit.Cost
                LimitCost.TotalCost = Limit.TotalCost
                ds.LimitCost.Rows.Add(LimitCost)
            Next
            ds.LimitCost.AcceptChanges()
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try

        'Ресурсы
        Try
            ' Sum of SumCost over all resources, used below as the divisor of the share
            ' expression.
            Dim TotalCost As Double = 0
            For Each Item In arpsDocument.Resources.Values
                Dim resource As dsARPS.ResourceRow
                resource = ds.Resource.NewResourceRow
                resource.Code = Item.Code
                resource.Name = Item.Name
                resource.Measure = Item.Measure
                resource.TypeName = Item.TypeName
                resource.RatePerVolume = Item.RatePerVolume
                resource.NormPrice = Item.NormPrice
                resource.FactPrice = Item.FactPrice
                resource.RegionalPrice = Item.RegionalPrice
                resource.SumCost = Item.SumCost
                resource.NewMeasure = Item.NewMeasure
                resource.MeasureCoeff = Item.MeasureCoeff
                resource.isFavoriteResource = Item.isFavoriteResource
                resource.isPosition = Item.FromTask
                resource.Storno = Item.Storno
                resource.MinUnits = Item.MinUnits
                resource.MaxUnits = Item.MaxUnits
                resource.MSPResType = Item.MSPResType
                ' Status is copied from RowError after the IsMeasureCorrect call, so both carry
                ' the same text.
                Item.IsMeasureCorrect(resource.RowError)
                resource.Status = resource.RowError
                ds.Resource.Rows.Add(resource)
                TotalCost += resource.SumCost
            Next
            ds.Resource.AcceptChanges()
            Try
                'Этот блок кода работает при первом сохранении сметы
                'При последующих запусках получается Exception (выражение уже существует)
                If TotalCost <> 0 Then
                    ' ToString uses the current culture, so a comma decimal separator is turned
                    ' into the dot that DataColumn expressions need; a total of 1234,5 gives
                    ' "SumCost/1234.5", and a resource with SumCost 308.625 then shows 0.25. A
                    ' zero total is skipped so no division by zero is set up.
                    ds.Resource.PctOfSmetaCostColumn.Expression = "SumCost/" & TotalCost.ToString.Replace(",", ".")
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try

        'Работ по позиции
        Try
            For Each Item In arpsDocument.PositionsByNo.Values
                ' Only positions whose IsVolumeCorrect is False get a row in the Position table.
                If Not Item.IsVolumeCorrect Then
                    Dim positionValue As dsARPS.PositionRow
                    positionValue = ds.Position.NewPositionRow
                    positionValue.SN = Item.SN
                    positionValue.Name = Item.Name

                    'Иерархия работ в главу
                    Dim ChapterReverse As ARPSDoc.Chapter = Item.Chapter
                    positionValue.Chapter = String.Empty
                    ' Walks up through ParentChapter, putting each level in front, so the root
                    ' comes first and every line ends with CrLf: chapter "1.2 Walls" under "1
                    ' Building" gives "1 Building", CrLf, "1.2 Walls", CrLf. The body runs before
                    ' the test, so Item.Chapter must not be Nothing.
                    Do
                        positionValue.Chapter = ChapterReverse.OutlineCode & " " & ChapterReverse.Name & vbCrLf &
                                    positionValue.Chapter
                        ChapterReverse = ChapterReverse.ParentChapter
                    Loop Until ChapterReverse Is Nothing

                    positionValue.WorkVolum = Item.WorkVolume
                    positionValue.Measure = Item.Measure
                    positionValue.MeasureCoeff = Item.MeasureCoeff
                    positionValue.NewMeasure = Item.NewMeasure

                    ds.Position.Rows.Add(positionValue)
                End If
            Next
            ds.Position.AcceptChanges()
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Обновление части полей сметы перед сохранением
    ''' </summary>
    Public Sub Update()
        ' Copies back only part of each row; rows whose key is not in the document's dictionaries
        ' are skipped.
        Try

            'Ресурсы
            For Each resource As dsARPS.ResourceRow In ds.Resource.Rows
                Try
                    ' Deleted rows are skipped because reading their columns throws; the per-row
                    ' Try keeps one bad row from stopping the loop.
                    If resource.RowState <> System.Data.DataRowState.Deleted AndAlso arpsDocument.Resources.ContainsKey(resource.Code) Then
                        With arpsDocument.Resources(resource.Code)
                            .Code = resource.Code
                            .Name = resource.Name
                            .Measure = resource.Measure
                            .RatePerVolume = resource.RatePerVolume
                            .NormPrice = resource.NormPrice
                            .FactPrice = resource.FactPrice
                            .RegionalPrice = resource.RegionalPrice
                            .NewMeasure = resource.NewMeasure
                            .MeasureCoeff = CDbl(resource.MeasureCoeff)
                            .isFavoriteResource = resource.isFavoriteResource
                        End With
                    End If
                Catch ex As Exception
                    Misc.ShowExtError(ex.Message, ex.ToString)
                End Try
            Next

            'Работы по позиции
            For Each positionRow As dsARPS.PositionRow In ds.Position.Rows
                Try
                    ' Positions are matched by SN, and only MeasureCoeff and NewMeasure flow back.
                    If positionRow.RowState <> System.Data.DataRowState.Deleted AndAlso arpsDocument.PositionsByNo.ContainsKey(positionRow.SN) Then
                        With arpsDocument.PositionsByNo(positionRow.SN)
                            .MeasureCoeff = CDbl(positionRow.MeasureCoeff)
                            .NewMeasure = positionRow.NewMeasure
                        End With
                    End If
                Catch ex As Exception
                    Misc.ShowExtError(ex.Message, ex.ToString)
                End Try
            Next
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub
End Class
End Namespace
