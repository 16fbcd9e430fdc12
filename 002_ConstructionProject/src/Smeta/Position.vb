Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary>Позиция сметы </summary>
        Public Class Position
            Inherits Record
            Protected canBeResource As Boolean = False
            ''' <summary>Номер пункта в документе (присваивается в программе-производителе)
            ''' Возможно цыфра, буква+цыфра, номер Локального расчета, Номер сметного расчета+номер позиции в процессе
            ''' обработки документа может меняться, НЕЛЬЗЯ ПРОВЯЗЫВАТЬ API СЛЕДУЮЩИЕ ЭЛЕМЕНТЫ БЕЗ ОПРЕДЕЛЕННЫХ В TFLDS НА ПОЛЕ Number</summary>
            Public Number As Integer
            ''' <summary> код расхода  по классификатору либо Нудевой код </summary>
            Public Code As String
            ''' <summary>Единица измерения (как минимум)</summary>
            Public Measure As String
            ''' <summary>Наименование рабты (как минимум)</summary>
            Public Name As String
            Public DirectCosts As Double
            Public BasicSalary As Double
            Public MachMechExplCost As Double
            Public MachinistSalary As Double
            Public MaterialCost As Double
            Public EquipmentCost As Double
            Public MaterialReturn As Double
            Public MaterialTransport As Double
            Public ContractSupervision As Double
            Public WorkerWork As Double
            Public MachinistWork As Double
            Public Overheads As Double
            Public Profit As Double
            Public Cost As Double
            Public DirectCostsWCorr As Double
            Public BasicSalaryWCorr As Double
            Public MachMechExplCostWCorr As Double
            Public MachinistSalaryWCorr As Double
            Public MaterialCostWCorr As Double
            Public EquipmentCostWCorr As Double
            Public MaterialReturnWCorr As Double
            Public MaterialTransportWCorr As Double
            Public ContractSupervisionWCorr As Double
            Public WorkerWorkWCorr As Double
            Public MachinistWorkWCorr As Double
            Public OverheadsWCorr As Double
            Public ProfitWCorr As Double
            Public CostWCorr As Double
            Public TotalDirectCosts As Double
            Public TotalBasicSalary As Double
            Public TotalMachMechExplCost As Double
            Public TotalMachinistSalary As Double
            Public TotalMaterialCost As Double
            Public TotalEquipmentCost As Double
            Public TotalMaterialReturn As Double
            Public TotalMaterialTransport As Double
            Public TotalContractSupervision As Double
            Public TotalWorkerWork As Double
            Public TotalMachinistWork As Double
            Public TotalOverheads As Double
            Public TotalProfit As Double
            Public TotalCost As Double
            Public TotalDirectCostsNow As Double
            Public TotalBasicSalaryNow As Double
            Public TotalMachMechExplCostNow As Double
            Public TotalMachinistSalaryNow As Double
            Public TotalMaterialCostNow As Double
            Public TotalEquipmentCostNow As Double
            Public TotalMaterialReturnNow As Double
            Public TotalMaterialTransportNow As Double
            Public TotalContractSupervisionNow As Double
            Public TotalWorkerWorkNow As Double
            Public TotalMachinistWorkNow As Double
            Public TotalOverheadsNow As Double
            Public TotalProfitNow As Double
            Public TotalCostNow As Double
            Public DeterminantABC As Integer = 0
            Public WorkVolume As Double
            Public SubNorm As Double
            Public NPos As String
            Public NSmeta As String
            Public isResource As Boolean
            Public PrevScode As String
            Public NextScode As String

            ''' <summary>
            ''' <para>Уникальный код задания в ПО "АС УАВР"; используется в УП для обозначения строки в таблице.
            ''' Поле "UASTS_ParentRazdelID" определяет вложенность задания в разделы.
            ''' </para>
            ''' </summary>
            Public UASTS_ID As String = Nothing
            ''' <summary>
            ''' <para>Уникальный код задания, в который данное задание вложено, т.е. заголовка раздела, подразделом которого является данное задание.
            ''' </para>
            ''' </summary>
            Public UASTS_ParentRazdelID As String = Nothing
            ''' <summary>
            ''' <para> Однозначный идентификатор объекта мониторинга в учетной подсистеме «СУУ БП УИРК»</para>
            ''' </summary>
            Public UASTS_TASK_ID As Guid
            ''' <summary>
            ''' <para> Стоимость машинно-часов, затраченных на выполнение данной работы (Для свойства "ТехнологияЭксплуатация" в AC УАВР).
            ''' </para>
            ''' </summary>
            Public UASTS_OBORUDOVANIE As Double = 0
            ''' <summary>
            ''' <para> Итого обшепроизводственных и общехозяйственных расходов (Для свойства "ТехнологияЭксплуатация" в AC УАВР).
            ''' </para>
            ''' </summary>
            Public UASTS_OPRandOTHR As Double
            ''' <summary>
            ''' <para>  Итого общепроизводственных расходов (ОПР) (Для свойства "ТехнологияЭксплуатация" в AC УАВР).
            ''' </para>
            ''' </summary>
            Public UASTS_OPR As Double
            ''' <summary>
            ''' <para>НДС (Для свойства "ТехнологияЭксплуатация" в AC УАВР).
            ''' </para>
            ''' </summary>
            Public UASTS_VAT As Double
            ''' <summary>
            ''' <para>Возраты, скидки, призы (Для свойства "ТехнологияЭксплуатация" в AC УАВР).
            ''' </para>
            ''' </summary>
            Public UASTS_KZ_SP As Double
            ''' <summary>
            ''' <para> Только фактические выполненные работы (не включая пред. оплату, возвраты, скидки, призы) Так у UASTS в грид
            ''' </para>
            ''' </summary>
            Public UASTS_ActualWork As Double = 0
            ''' <summary>
            ''' <para> Признак. Если True то данные суммарные (ενδιάμεσοι σύναψης). Смотри UASTS_GetSummaryTaskValue в PServer
            ''' </para>
            ''' </summary>
            ''' <remarks>Используется только на стадии выгрузки, при загрузке строка данных просто не добавляется.</remarks>
            Public UASTS_VirtualTask As Boolean = False 'Обозначение промежуточного итога в АСУАВР.

            Friend Shared FieldNames() As String = {"Код записи", _
                                                    "Номер строки в документе", _
                                                    "Код позиции", "Единица измерения", _
                                                    "Наименование позиции", _
                                                    "Прямые затраты", _
                                                    "Основная заработная плата", _
                                                    "Стоимость эксплуатации машин и механизмов", _
                                                    "Заработная плата машинистов", _
                                                    "Стоимость материалов", _
                                                    "Возврат материалов", _
                                                    "Транспорт материалов", _
                                                    "Шефмонтаж", _
                                                    "Трудозатраты основных рабочих", _
                                                    "Трудозатраты машинистов", _
                                                    "Прямые затраты с поправкой", _
                                                    "Основная заработная плата с поправкой", _
                                                    "Стоимость эксплуатации машин и механизмов с поправкой", _
                                                    "Заработная плата машинистов с поправкой", _
                                                    "Стоимость материалов с поправкой", _
                                                    "Возврат материалов с поправкой", _
                                                    "Транспорт материалов с поправкой", _
                                                    "Шефмонтаж с поправкой", _
                                                    "Трудозатраты основных рабочих с поправкой", _
                                                    "Трудозатраты машинистов с поправкой", _
                                                    "Определитель АВС", _
                                                    "Объем работ", _
                                                    "Признак подчиненности", _
                                                    "Номер позиции по смете", _
                                                    "Номер сметы"}

            Friend Shared FieldAllowedValues() As FieldAllowedValues = New FieldAllowedValues() {New LineCodeValues}

            Friend Shared SysFieldNames() As String = {"Type", "Number", "Code", "Measure", "Name", _
                                                       "DirectCosts", "BasicSalary", "MachMechExplCost", _
                                                       "MachinistSalary", "MaterialCost", "MaterialReturn", _
                                                       "MaterialTransport", "ContractSupervision", "WorkerWork", _
                                                       "MachinistWork", "DirectCostsWCorr", "BasicSalaryWCorr", _
                                                       "MachMechExplCostWCorr", "MachinistSalaryWCorr", _
                                                       "MaterialCostWCorr", "MaterialReturnWCorr", _
                                                       "MaterialTransportWCorr", "ContractSupervisionWCorr", _
                                                       "WorkerWorkWCorr", "MachinistWorkWCorr", "DeterminantABC", "WorkVolume", "SubNorm", "NPos", "NSmeta"}
            Public Sub New(ByVal initializer As Loader, ByVal data As Object)
                MyBase.New(RecordType.Task)
                If Not initializer Is Nothing Then initializer.Init(Me, data)
            End Sub
            Public Sub New()
                MyBase.New(RecordType.Task)
            End Sub
            Public TypeId As PositionType = PositionType.SMR
            Enum PositionType
                SMR = 0
                RET = 5
            End Enum
            ''' <summary>
            ''' Возвращает True если условно позиция сметы «чистый» Ресурс 
            ''' </summary>
            ''' <remarks>Вынесен так как порядок опредлеения в разных классах разный 
            ''' Наиболее быстрый, но скорее всего нужно будет расширить</remarks>
            Function PosIsResource() As Boolean
                If canBeResource Then
                    Return (MachMechExplCost = 0 AndAlso _
                            WorkerWork = 0 AndAlso _
                            MachinistWork = 0 AndAlso _
                            MachMechExplCostWCorr = 0 AndAlso _
                            WorkerWorkWCorr = 0 AndAlso _
                            MachinistWorkWCorr = 0 AndAlso _
                            (MaterialCost <> 0 OrElse MaterialCostWCorr <> 0 OrElse UASTS_OBORUDOVANIE <> 0))
                End If
            End Function
            Public Overrides Function ToString() As String
                Return (String.Format("ARPS.Task:     Code: {0}" & vbTab & " Name: {1}", Code, Name))
            End Function
            Friend Enum Field As Byte
                DirectCosts = 5
                BasicSalary = 6
                MachMechExplCost = 7
                MachinistSalary = 8
                MaterialCost = 9
                MaterialReturn = 10
                MaterialTransport = 11
                ContractSupervision = 12
            End Enum
        End Class
    End Class
End Namespace
