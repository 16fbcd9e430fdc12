Imports Microsoft.Office.Interop

''' <summary>
''' хранение решения по обработке Ресурсов и Задач
''' </summary>
''' <remarks></remarks>
Public NotInheritable Class DALREBEX_Constants
    ''' <summary>
    ''' Each member is a fixed colour number, and the trailing note names the project state that the
    ''' colour marks.
    ''' </summary>
    Public Enum BackColor
        floral_blue = &HFFFAF0        'Режим проектирования (желтым выделены заголовки полей)
        alice_blue = &HF0F8FF           'RADM - не определяется
        ghost_white = &HF8F8FF          'Задача не выполняется
        honeydew = &HF0FFF0             'Задачи суммирования - данные видны
        ivory = &HFFFFF0
        azure = &HF0FFFF                'Задачи суммирования - данные не видны
        snow = &HFFFAFA                 'Этап просмотра - статус На проверке
        sea_shell = &HFFF5EE            'Этап просмотра - статус Принят
        white_smoke = &HF5F5F5          'Этап просмотра - статус В Работе
    End Enum

    ''' <summary>
    ''' Zero is the "nothing selected" member. A and B are kept only as reserved options.
    ''' </summary>
    Public Enum RateTablesApplied
        __ = 0
        A = 1   'RESERVED - не адаптировано под опцию Поставки. Выбор расценок только по 2 гриду, не обрабатывает расценки поставки
        B = 2   'RESERVED - не адаптировано под новую ПСИ с расценками
        C = 3   'Advanced - с выбором поставок и Материалов. Строится на основе PDistr заменяющего CPrice через Insert Column во всех отчетах, и Cost4 в самом проекте 
        D = 4   'Список Расценок без распределения. Нет функcуций UndoSMRis и UndoPYis, не обрабатывается структура Раб+Мат. Только обычное состояние проекта - последней версии. Вариант "А" - для отката проекта к исходникам 2008-го года.
        E = 5   'обычный список расценок, считывается из ПСИ, заполняет несколько полей обычных Ресурсов и Задач - unit-cost, unit-price, hour-price. 
    End Enum

    ''' <summary>
    ''' Zero means no spread. The LocName function below maps it, and any value outside the enum, to
    ''' the "No" caption.
    ''' </summary>
    Public Enum PaymentSpreadMode
        __________ = 0
        Monthly = 1     'равномерно месяцам
        Quarterly = 2   'равномерно кварталам
        Weekly = 3      'равномерно неделям
    End Enum

    ''' <summary>
    ''' Periods are counted relative to the current one: -1 is the last period, 0 the current and 1
    ''' the next.
    ''' </summary>
    Public Enum PaymentPeriod
        last = -1
        current = 0
        future = 1
    End Enum

    Public Shared Function GetPaymentSpreadMode_LocName(ByVal value As PaymentSpreadMode) As String
        Select Case value
            Case PaymentSpreadMode.Monthly : Return My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_Monthly
            Case PaymentSpreadMode.Quarterly : Return My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_Quaterly
            Case PaymentSpreadMode.Weekly : Return My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_Weekly
            Case Else : Return My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_No
        End Select
    End Function
    ''' <summary>
    ''' Any value outside the enum falls back to the Future caption, the same text that future
    ''' itself gets.
    ''' </summary>
    Public Shared Function GetPaymentPeriod_LocName(ByVal value As PaymentPeriod) As String
        Select Case value
            Case PaymentPeriod.last : Return My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_Period_Last
            Case PaymentPeriod.current : Return My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_Period_Current
            Case PaymentPeriod.future : Return My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_Period_Future
            Case Else : Return My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_Period_Future
        End Select
    End Function

    ''' <summary>
    ''' Each list holds the accepted Text29 values of one task kind in several languages, comma
    ''' separated. The ribbon checks a task's Text29 against these lists with CheckInStr.
    ''' </summary>
    Public Const SMR As String = "CON,СМР,БМР"
    Public Const PAY As String = "PAY,Платеж,Платіж"
    Public Const PRC As String = "PRC,Закупки,Закупівлі"

    ''' <summary>
    ''' Shared fields read from resources are resolved once, when the class is first used. A later
    ''' change of UI culture does not update them.
    ''' </summary>
    Public Shared Text29_SMR As String = My.Resources.DALREBEXLoc_strings.SMR
    Public Shared Text29_Payment As String = My.Resources.DALREBEXLoc_strings.Payment
    Public Shared Text29_Procurement As String = My.Resources.DALREBEXLoc_strings.Procurement

    '**********************************************  ветка ресурсов
    Public Shared Flag17_Res As String = "c_IsContractor"  '"Флаг Подрядчика" ресурса + его Опция Costing
    '*************************************************************
    Public Shared undo_smr_prfx = Text29_SMR & "_"
    ''' <summary>
    ''' Each prefix is the localized kind name plus an underscore, for example "&lt;Payment&gt;_".
    ''' </summary>
    Public Shared undo_pay_prfx = Text29_Payment & "_"
    Public Shared undo_proc_prfx = Text29_Procurement & "_"

    Public Shared WorkUnitsHours = My.Resources.DALREBEXLoc_strings.WorkUnitsHours
    Public Shared WorkUnitsDays = My.Resources.DALREBEXLoc_strings.WorkUnitsDays

    Public Const pjAssignmnetFlag20_Task As Integer = 255868957  'Ведущая задача назначения - Task

    ''' <summary>
    ''' ActDataSeparator is two characters, a comma and a trailing space.
    ''' </summary>
    Public Const ActsSeparator = "|"
    Public Const ActDataSeparator = ", "
    ''' <summary>
    ''' WrongCharListEasy is a subset of this list. It leaves out . , ( ) | [ ] ^ and ~.
    ''' </summary>
    Public Const WrongCharList = ".,\/()@$#%&*!<>+=|{}[];:?^~"       'смотри также Delete All Non-Saved
    Public Const WrongChaResnameList = "[];:"       '04.01
    Public Const WrongCharMList = "=[];:"         'для Ресурсов за исключением случаев, когда заменяем символ
    Public Const WrongCharListEasy = "\/@$#%&*!<>+={};:?"
    ''' <summary>
    ''' 96 DPI is the Windows 100% scale. A screen at 144 DPI gives a factor of 144 / 96 = 1.5.
    ''' </summary>
    Public Const DesignTimeDpi As Integer = 96
    ''' <summary>
    ''' This is a mutable Shared property, so a change made by one caller applies to every later
    ''' use.
    ''' </summary>
    Public Shared Property WorkScaler As Double = 60 'переводит из введенных дней в минуты

    Public Shared NoReportFound As String = My.Resources.DALREBEXLoc_strings.NoReportFound
    ''' <summary>
    ''' Use this as the tolerance when comparing calculated rates, not exact equality.
    ''' </summary>
    Public Const RatePrecission = 0.00001       'точность расчетов
    ''' <summary>
    ''' The # suffix makes both limits Double. Both lie far below 2^53 (about 9.007e15), so whole
    ''' amounts up to these limits stay exact.
    ''' </summary>
    Public Const CostUpperLimit = 900000000000.0#
    Public Const NumberUpperLimit = 9000000000000.0#

    ''' <summary>
    ''' These paths are relative and use Windows backslashes, so they must be joined to a base
    ''' folder.
    ''' </summary>
    Public Const SMR_Pj_TemplateFileName As String = "Help\RealProjectTemplate.mpt"
    Public Const SMR_Pj_Sample1_FileName As String = "Help\StroikaObrazec.mpp"
    Public Const SMR_Pj_Sample2_FileName As String = "Help\StroikaObrazecProstoi.mpp"
    Public Const OF_Samples As String = "Help\OF_Samples.zip"

    Public Const AdvPayTask = "advnp"
    Public Const PostPayTask = "postp"

    ''' <summary>
    ''' The leading backslash lets the name be appended to a folder path that has no trailing
    ''' separator, for example "C:\Logs" &amp; DefaulLog gives "C:\Logs\CP_calculation.log".
    ''' </summary>
    Public Const DefaulLog = "\CP_calculation.log"
    Public Shared ResIsProcured As String = My.Resources.DALREBEXLoc_strings.ResIsProcured
    Public Shared DefaultResGroup As String = My.Resources.DALREBEXLoc_strings.Resource_sh
    Public Shared DefaultSubconGroup As String = My.Resources.DALREBEXLoc_strings.Contractor_sh
    Public Shared d As String = My.Resources.DALREBEXLoc_strings.Day_sh
    Public Shared NotAssigned As String = My.Resources.DALREBEXLoc_strings.NotAssigned
    Public Shared Start As String = My.Resources.DALREBEXLoc_strings.Start
    Public Shared Finish As String = My.Resources.DALREBEXLoc_strings.Finish
    Public Shared Resources As String = My.Resources.DALREBEXLoc_strings.Resources

    'Web client URLs
    Public Const LOOKUPTABLE_SERVICE_PATH As String = "/_vti_bin/psi/lookuptable.asmx"
    ''' <summary>
    ''' These service paths are relative and are appended to the project server site URL.
    ''' </summary>
    Public Const CUSTOMFIELDS_SERVICE_PATH As String = "/_vti_bin/psi/customfields.asmx"
    Public Const QUEUESYSTEM_SERVICE_PATH As String = "/_vti_bin/psi/QueueSystem.asmx"
    Public Const RESOURCES_SERVICE_PATH As String = "/_vti_bin/psi/resource.asmx"

    Public Const MAXSIZE As Integer = 500000000                 'array initialization

    Public Const RBS_En = "RBS"
    Public Const RBS_Ru = "СДРес"

    Public Const Flag20 As String = "Ведущая"
    Public Const Flag19 As String = "Выполнение"
    Public Const Flag17 As String = "Подрядчик"
    Public Const Text30 As String = "ЕИ"
    Public Const Text29 As String = "Вид"
    Public Const Number20 As String = "ФО"        'перевод сметы в плановую норму, используется для перерасчета Нормы
    Public Const Number19 As String = "Акты_IN"       'для сохранения значения Актов конкретной задачи
    Public Const Number18 As String = "Акты_OUT"      'для сохранения Обьема Акта выбранного Субподрядчика
    Public Const Number17 As String = "Производительность"       'для сохранения превышения нормы (за единицу)
    Public Const Number16 As String = "Факт_ФО"       'для Проекта по хранения затрат за период на ресурс - предресурс для расчетов
    Public Const Cost2 As String = "Расценка_IN"        'приведение стоимости единицы в рабочий вид 
    Public Const Cost3 As String = "Расценка_OUT"
    Public Const OutlineCode7 As String = "БджСтроки"    'для создания Лога Платежа на Новая дату (Сетевой график)
    Public Const OutlineCode8 As String = "Подрядчик1"      'Список Договоров подрядных ресурсов
    Public Const OutlineCode9 As String = "Договор_OUT"
    Public Const OutlineCode10 As String = "Договор_IN"

    ''' <summary>
    ''' The "s" variants are the same names with a trailing underscore.
    ''' </summary>
    Public Const OutlineCode7s As String = "БджСтроки_"    'для создания Лога Платежа на Новая дату (Сетевой график)
    Public Const OutlineCode8s As String = "Подрядчик_"      'Список Договоров подрядных ресурсов
    Public Const OutlineCode9s As String = "Договор_OUT_"
    Public Const OutlineCode10s As String = "Договор_IN_"

    Public Const CFpj_Customer = "Замовник"
    Public Const CFpj_Phase = "Етап"

    Public Const CFpj_City = "Місто"
    Public Const CFpj_Address = "Адреса"

    Public Const CFpj_Floors = "Поверховість"
    Public Const CFpj_NumberOfStages = "К-ть черг"
    Public Const CFpj_LandArea = "Площа ділянки, га"
    Public Const CFpj_TotalArea = "Загальна площа м2"
    Public Const CFpj_CommercialArea = "Комерційна площа м2"
    Public Const CFpj_PlannedFinish = "Заявлена дата вводу в експлуатацію"
    Public Const CFpj_PlannedCost = "Планова собівартість"

    '****************** Main Project Team Managers
    Public Const CFpj_SiteManager = "Начальник дільниці"
    Public Const CFpj_Administrator = "Адміністратор"
    Public Const CFpj_EngineerQA = "Інженер ВТВ"
    Public Const CFpj_Accountant = "Бухгалтер"
    Public Const CFpj_CostManager = "Кошторисник 1"
    Public Const CFpj_Lawyer = "Юрист"
    Public Const CFpj_Scheduler = "Планувальник"
    Public Const CFpj_SalesManager = "Менеджер з продажу"
    Public Const CFpj_Financier = "Фінансовий контролер"
    Public Const CFpj_GIP = "ГІП"
    Public Const CFpj_GIPZB = "ГІП З/Б"

End Class
