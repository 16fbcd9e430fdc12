Imports System.Data.SqlClient
Imports ConstructionProject.Smeta

Namespace Smeta
''' <summary>Сохрание файла сметы Арпс в базу</summary>
Friend Class SmetaToDB
    ''' <summary>Путь к файлу сметы в формате Арпс</summary>
    Dim smetaPath As String

    ''' <summary>Конструктор</summary>
    ''' <param name="smetaPath">Путь к файлу сметы в формате Арпс</param>
    Sub New(smetaPath As String)
        Me.smetaPath = smetaPath
    End Sub

    ''' <summary>Сохраняет выбранный файл сметы в формате Арпс в БД MSSQL smb.dbARPS</summary>
    ''' <param name="SetProgressPercent">Процедура обратного вызова обновления процента по ходу загрузки сметы</param>
    Function SaveToSql(Optional SetProgressPercent As SetProgress = Nothing) As ARPS.DocumentID
        ' Records are only staged in dbArpsSaver while the file is read. Nothing reaches the
        ' database until saver.Save runs after the last record.
        Dim saver As dbArpsSaver = New dbArpsSaver

        'Открываем файл сметы в формате Арпс на чтение
        Dim arpsStreamReader As ARPS = New ARPS(smetaPath, Nothing)

        Dim smetaCaption = System.IO.Path.GetFileNameWithoutExtension(smetaPath)
        ' This stays Nothing unless a StdID record comes before the DocID record, and AddSmeta
        ' then receives Nothing.
        Dim stdId As ARPS.StdID = Nothing
        ' This is returned as is, and stays Nothing if the file has no DocID record.
        Dim smetaID As ARPS.DocumentID = Nothing

        'Определяем, сколько строк в файле, чем больше их, тем дольше сохраняем
        Dim linescount = 0
        'Если параметр, являющийся обратным вызовом SetProgress для обновления процента
        If Not SetProgressPercent Is Nothing Then
            'То находим количество строк
            linescount = System.IO.File.ReadAllLines(smetaPath).Length
        End If

        'Перебираем строки 
        Do
            Try
                Dim arpsRow As ARPSScheme.Record = arpsStreamReader.ReadNext
                ' ReadNext returning Nothing marks the end of the file.
                If arpsRow Is Nothing Then
                    Exit Do
                End If

                'Меняем проценты
                If Not SetProgressPercent Is Nothing AndAlso linescount > 0 Then
                    'Процент = текущей строке * 100 / кол-во строк в файле
                    SetProgressPercent(arpsRow.Line * 100 / linescount)
                End If

                'В зависимости от типа строки
                Select Case arpsRow.Type
                    'Если тип "номер стандарта" (Шифр типового документа)
                    Case ARPSScheme.RecordType.StdID
                        ' The StdID record is kept only to be passed along with the next DocID
                        ' record.
                        stdId = arpsRow
                        'Если тип "Номер документами (2 строка сметы)"
                    Case ARPSScheme.RecordType.DocID
                        ' The document number from the file is replaced by the file name without
                        ' extension. AddSmeta calls ClearSmetaData with this number before adding
                        ' the new estimate.
                        Dim arpsId As ARPS.DocumentID = arpsRow
                        'Получаем наименование сметы
                        arpsId.DocNo = smetaCaption
                        smetaID = arpsId
                        'Добавляем новую смету
                        saver.AddSmeta(arpsId, stdId)
                        'Если тип "комментарий"
                    Case ARPSScheme.RecordType.Comment
                        ' Comments read before the DocID record still get the estimate id, because
                        ' SetSmetaId also rewrites existing comment rows. The other tables rely
                        ' only on the column default.
                        saver.AddComment(arpsRow)
                        'Если тип "Глава сметной калькуляции"
                    Case ARPSScheme.RecordType.Chapter
                        saver.AddChapter(arpsRow)
                        'Если тип "Позиция по смете"
                    Case ARPSScheme.RecordType.Task
                        saver.AddPosition(arpsRow)
                        'Если тип "Ресурс"
                    Case ARPSScheme.RecordType.Res
                        saver.AddResource(arpsRow)
                        'Если тип "Коэффициент"
                    Case ARPSScheme.RecordType.Coeff
                        saver.AddCoeff(arpsRow)
                        'Если тип "Лимит затрат"
                    Case ARPSScheme.RecordType.LimitCost
                        saver.AddLimit(arpsRow)
                End Select
            Catch ex As Exception
                Throw
            End Try
        Loop
        'Сохраняем в БД
        saver.Save()

        'Возвращаем документ, чтобы найти по нему Id сметы в БД
        Return smetaID
    End Function

    ''' <summary>Объект для сохранения сметы Арпс в БД MSSQL</summary>
    Public Class dbArpsSaver
        ''' <summary>Объект DataSet, обвязка вокруг таблиц со схемой Arps MSSQL, сгенерированная Visual Studio</summary>
        Private ds As dbARPS
        ''' <summary>Объект для сохранения в БД MSSQL</summary>
        Private saver As SqlSaver
        ''' <summary>Процедура, находящаяся в БД, MSSQL, </summary>
        Private setLinksCommand As SqlCommand

        ''' <summary>Конструктор</summary>
        Sub New()
            ' The SetLinks parameter starts at 0 and receives the real id in AddSmeta.
            ds = New dbARPS
            'Задаем процедуру, находящуюся в БД MSSQL
            setLinksCommand = New SqlCommand("arps.SetLinks")
            saver = New SqlSaver()
            setLinksCommand.CommandType = CommandType.StoredProcedure
            'Задаем параметр 
            setLinksCommand.Parameters.AddWithValue("@SmetaId", 0)
        End Sub

        ''' <summary>Задать Id сметы</summary>
        ''' <param name="SmetaId">Id сметы в БД</param>
        Private Sub SetSmetaId(SmetaId As Integer)
            'Меняем id всех комментариев
            For Each comment As dbARPS.vCommentRow In ds.vComment.Rows
                ' Column defaults apply only to rows created later, so existing comment rows are
                ' set here one by one.
                comment.SmetaId = SmetaId
            Next

            'Все таблицы передаем в таблицу общий id сметы
            ds.vComment.SmetaIdColumn.DefaultValue = SmetaId
            ds.vChapter.SmetaIdColumn.DefaultValue = SmetaId
            ds.vPosition.SmetaIdColumn.DefaultValue = SmetaId
            ds.vResource.SmetaIdColumn.DefaultValue = SmetaId
            ds.vCoeff.SmetaIdColumn.DefaultValue = SmetaId
            ds.vLimit.SmetaIdColumn.DefaultValue = SmetaId
        End Sub


        ''' <summary>Добавить новую смету</summary>
        ''' <param name="smeta">Первая строка из файла сметы Арпс в БД</param>
        ''' <param name="stdId">Необязательная строка стандарта</param>
        Public Sub AddSmeta(smeta As ARPS.DocumentID, stdId As ARPS.StdID)
            'Очищаем таблицы, соответствующие БД сметной программы ARPS
            saver.ClearSmetaData(smeta.DocNo)
            'Добавляем заголовок сметы и читаем Id строки
            Dim smetaId = saver.AddSmeta(smeta, stdId)
            ' This must run before any later record is added, because new rows take SmetaId from
            ' the column defaults.
            SetSmetaId(smetaId)
            setLinksCommand.Parameters("@SmetaId").Value = smetaId
        End Sub
        ''' <summary>Добавить Преамбулу\примечание в сметe Арпс</summary>
        ''' <param name="comment">Строка преамбулы\примечания в смете Арпс</param>
        Public Sub AddComment(comment As ARPS.Comment)
            Dim vСomment As dbARPS.vCommentRow
            vСomment = ds.vComment.NewvCommentRow

            vСomment.Line = comment.Line
            vСomment.Comment = comment.pe

            ds.vComment.Rows.Add(vСomment)
        End Sub

        ''' <summary>Добавить Описание раздела сметы</summary>
        Public Sub AddChapter(chapter As ARPS.Chapter)
            Dim chapterRow As dbARPS.vChapterRow
            chapterRow = ds.vChapter.NewvChapterRow

            chapterRow.Line = chapter.Line
            chapterRow.Level = chapter.Level
            chapterRow.Number = chapter.Number
            chapterRow.Name = chapter.Name

            ds.vChapter.Rows.Add(chapterRow)
        End Sub
        ''' <summary>Добавить Расчет по позиции сметы</summary>
        Public Sub AddPosition(position As ARPS.Position)
            Dim positionRow As dbARPS.vPositionRow
            positionRow = ds.vPosition.NewvPositionRow
            positionRow.Line = position.Line
            positionRow.Number = position.Number
            positionRow.Code = position.Code
            positionRow.Measure = position.Measure
            positionRow.Name = position.Name
            ' The DirectCosts values are stored in the FixedExpense columns.
            positionRow.FixedExpense = position.DirectCosts
            positionRow.BasicSalary = position.BasicSalary
            positionRow.MachMechExplCost = position.MachMechExplCost
            positionRow.MachinistSalary = position.MachinistSalary
            positionRow.MaterialCost = position.MaterialCost
            positionRow.MaterialReturn = position.MaterialReturn
            positionRow.MaterialTransport = position.MaterialTransport
            positionRow.ContractSupervision = position.ContractSupervision
            positionRow.WorkerWork = position.WorkerWork
            positionRow.MachinistWork = position.MachinistWork
            positionRow.FixedExpenseWCorr = position.DirectCostsWCorr
            positionRow.BasicSalaryWCorr = position.BasicSalaryWCorr
            positionRow.MachMechExplCostWCorr = position.MachMechExplCostWCorr
            positionRow.MachinistSalaryWCorr = position.MachinistSalaryWCorr
            positionRow.MaterialCostWCorr = position.MaterialCostWCorr
            positionRow.MaterialReturnWCorr = position.MaterialReturnWCorr
            positionRow.MaterialTransportWCorr = position.MaterialTransportWCorr
            positionRow.ContractSupervisionWCorr = position.ContractSupervisionWCorr
            positionRow.WorkerWorkWCorr = position.WorkerWorkWCorr
            positionRow.MachinistWorkWCorr = position.MachinistWorkWCorr
            positionRow.DeterminantABC = position.DeterminantABC
            positionRow.WorkVolume = position.WorkVolume
            positionRow.SubNorm = position.SubNorm
            positionRow.NPos = position.NPos
            positionRow.NSmeta = position.NSmeta
            ds.vPosition.Rows.Add(positionRow)
        End Sub
        ''' <summary>Добавить Ресурс в смету</summary>
        Public Sub AddResource(resource As ARPS.Resource)
            Dim _Resource As dbARPS.vResourceRow
            _Resource = ds.vResource.NewvResourceRow
            _Resource.Line = resource.Line
            _Resource.Code = resource.Code
            _Resource.Measure = resource.Measure
            _Resource.Name = resource.Name
            _Resource.TypeId = resource.TypeId
            _Resource.RatePerVolume = resource.RatePerVolume
            _Resource.NormPrice = resource.NormPrice
            _Resource.FactPrice = resource.FactPrice
            _Resource.RegionalPrice = resource.RegionalPrice
            ds.vResource.Rows.Add(_Resource)
        End Sub
        ''' <summary>Добавить в смету Коэффицинт</summary>
        Public Sub AddCoeff(coeff As ARPS.Coeff)
            Dim coeffRow As dbARPS.vCoeffRow
            coeffRow = ds.vCoeff.NewvCoeffRow
            coeffRow.Line = coeff.Line
            ' The enum values are stored as Byte. CByte throws OverflowException for values
            ' outside 0 to 255.
            coeffRow.Type = CByte(coeff.CoeffType)
            coeffRow.ObjType = CByte(coeff.CoeffApplyesTo)
            coeffRow._Operator = CByte(coeff.CoeffOperator)
            coeffRow.Coeff = coeff.Value
            coeffRow.Name = coeff.Name
            coeffRow.Justification = coeff.Justification
            ds.vCoeff.Rows.Add(coeffRow)
        End Sub
        ''' <summary>Добавить в смету Лимит расценок</summary>
        Public Sub AddLimit(limit As ARPS.LimitCost)
            Dim _Limit As dbARPS.vLimitRow
            _Limit = ds.vLimit.NewvLimitRow
            _Limit.Line = limit.Line
            _Limit.Name = limit.Name
            _Limit.Coeff = limit.Coeff
            _Limit.Cost = limit.Cost
            ' The limit's TotalCost is stored in the SumCost column.
            _Limit.SumCost = limit.TotalCost
            ds.vLimit.Rows.Add(_Limit)
        End Sub

        ''' <summary>Сохраняет в БД MSSQL, обвязывает все таблицы идентификатором сметы, перекрестно связать ресурсы, работы и расценки</summary>
        Public Sub Save()
            'Входные переменные: Водные переменные соответствуют файлу сметы, сюда не входят только перекрестные связи
            '1. ds
            '2. saver

            'Задаем параметры хранимой БД и обвязываем с Таблицами в БД SQL
            Dim tableAdapters As dbARPSTableAdapters.TableAdapterManager = New dbARPSTableAdapters.TableAdapterManager()
            ' Every adapter and the SetLinks command use saver.Connection, so all writes go
            ' through one connection.
            tableAdapters.Connection = saver.Connection
            tableAdapters.vCommentTableAdapter = New dbARPSTableAdapters.vCommentTableAdapter
            tableAdapters.vChapterTableAdapter = New dbARPSTableAdapters.vChapterTableAdapter
            tableAdapters.vPositionTableAdapter = New dbARPSTableAdapters.vPositionTableAdapter
            tableAdapters.vResourceTableAdapter = New dbARPSTableAdapters.vResourceTableAdapter
            tableAdapters.vCoeffTableAdapter = New dbARPSTableAdapters.vCoeffTableAdapter
            tableAdapters.vLimitTableAdapter = New dbARPSTableAdapters.vLimitTableAdapter

            tableAdapters.vCommentTableAdapter.Connection = saver.Connection
            tableAdapters.vChapterTableAdapter.Connection = saver.Connection
            tableAdapters.vPositionTableAdapter.Connection = saver.Connection
            tableAdapters.vResourceTableAdapter.Connection = saver.Connection
            tableAdapters.vCoeffTableAdapter.Connection = saver.Connection
            tableAdapters.vLimitTableAdapter.Connection = saver.Connection

            'Сохраняем строки в БД, доступ к ней осуществляется через обвязки TableAdapter 
            tableAdapters.vCommentTableAdapter.Update(ds.vComment)
            tableAdapters.vChapterTableAdapter.Update(ds.vChapter)
            tableAdapters.vPositionTableAdapter.Update(ds.vPosition)
            tableAdapters.vResourceTableAdapter.Update(ds.vResource)
            tableAdapters.vCoeffTableAdapter.Update(ds.vCoeff)
            tableAdapters.vLimitTableAdapter.Update(ds.vLimit)

            'Выполняем процедуру, находящуюся в БД  ПЕРЕКРЕСТНЫХ СВЯЗЕЙ
            setLinksCommand.Connection = saver.Connection
            ' This runs only after every table update has returned, so the procedure works on rows
            ' already stored under the current SmetaId.
            setLinksCommand.ExecuteNonQuery()
        End Sub
    End Class


    ''' <summary> Обратный вызов SetProgressPercent</summary>
    Delegate Sub SetProgress(percentage As Integer)


End Class
End Namespace
