Imports Microsoft.Office.Interop
Imports PSLibrary = Microsoft.Office.Project.Server.Library
Imports System.ServiceModel 'This references the System.ServiceModel.dll assembly which runs on .NET 3.0.
Imports System.ServiceModel.Channels 'This reference is needed to work with the binding information on the client side. 


Public Class DALREBEX_PS_SetUp

#Region "Terms and definitions"
    ''' <summary>
    ''' The settings form that receives all log output during AddCF. It is set at the start of every
    ''' run.
    ''' </summary>
    Public PSFormActive As DALREBEX_PS_Settings
    ''' <summary>
    ''' True after AddCF only if at least one field was sent for creation.
    ''' </summary>
    Public CF_Created As Boolean
    Private CF_LastCreateOk As Boolean

    ''' <summary>
    ''' Used as the byte limit on received messages and the name-table character quota in
    ''' GetBinding.
    ''' </summary>
    Public Const MAXSIZE As Int32 = 500000000
    ''' <summary>
    ''' These paths are appended directly to the project's ServerURL to form each service endpoint.
    ''' </summary>
    Public Const LOOKUPTABLE_SERVICE_PATH As String = "/_vti_bin/psi/lookuptable.asmx"
    Public Const CUSTOMFIELDS_SERVICE_PATH As String = "/_vti_bin/psi/customfields.asmx"
    Public Const QUEUESYSTEM_SERVICE_PATH As String = "/_vti_bin/psi/QueueSystem.asmx"
    Public Const RESOURCES_SERVICE_PATH As String = "/_vti_bin/psi/resource.asmx"

    Public Const RBS_En As String = "RBS"
    Public Const RBS_Ru As String = "СДРес"

#Region "Наименования Корпоративных Полей на сервере"
    '20. Новая галочка "Ведущая задача": В Ресурсный план должны выводиться только ведущие задачи при определенных условиях. Конкретные условия не продумывались, но в предварительном плане настроено на признаке свертка. Однако при постановке плана приходится иногда конвертировать ресурсные в обычные задачи и обратно. Такое определение плана не решает проблем включения некоторых задач в Ресурсный план, а по существу является перегрузкой системы.
    ' Добавляется в проект новая галочка "Ведущая задача" (Заменяет признак сверток, т.е. при добавлении ведущей задачи, в нее переносятся назначение и ее не нужно конвертировать в ресурсную для назначения). Галочки должны выставляться автоматически - при добавлении назначения из шаблона проекта, и полностью соответствовать ресурсным задачам. Также, до появления этого признака, признак должен выставляться для задач, у которых есть назначения, как для задач на сворачивание.

    Public Const Flag20 As String = "c_Main"
    ''' <summary>
    ''' Each entry is a pair: the localized value text from resources, then an English description.
    ''' The pairs' order is the list order.
    ''' </summary>
    Public Shared Text30_DefaultValues As String()() = {New String() {My.Resources.DALREBEXLoc_strings.ML_usd, "USD"}, New String() {My.Resources.DALREBEXLoc_strings.ML_days, "working days"}, New String() {My.Resources.DALREBEXLoc_strings.ML_kg, "kilogramms"}, New String() {My.Resources.DALREBEXLoc_strings.ML_m2, "square meter"}, New String() {My.Resources.DALREBEXLoc_strings.ML_m3, "cubic meter"}, New String() {My.Resources.DALREBEXLoc_strings.ML_md, "machines per day"}, New String() {My.Resources.DALREBEXLoc_strings.ML_mh, "machines per hour"}, New String() {My.Resources.DALREBEXLoc_strings.ML_m, "meters"}, New String() {My.Resources.DALREBEXLoc_strings.ML_tonn, "tonns"}, New String() {My.Resources.DALREBEXLoc_strings.ML_point, "points"}, New String() {My.Resources.DALREBEXLoc_strings.ML_hours, "hours"}, New String() {My.Resources.DALREBEXLoc_strings.ML_ld, "man-days"}, New String() {My.Resources.DALREBEXLoc_strings.ML_lh, "man-hours"}, New String() {My.Resources.DALREBEXLoc_strings.ML_items, "items"}, New String() {My.Resources.DALREBEXLoc_strings.ML_euro, "EURO"}}
    ''' <summary>
    ''' Same pair shape as Text30_DefaultValues: the resource text first, then the English
    ''' description.
    ''' </summary>
    Public Shared Text29_DefaultValues As String()() = {New String() {My.Resources.DALREBEXLoc_strings.Payment, "Payments to contractors"}, New String() {My.Resources.DALREBEXLoc_strings.Procurement, "Procurements for construction tasks"}, New String() {My.Resources.DALREBEXLoc_strings.SMR, "Construction tasks"}}
    Public Const Flag19 As String = "c_InProgress"


    Public Const Flag17 As String = "c_IsContractor"
    Public Const ResID As String = "c_ResID"
    Public Const Text29 As String = "c_Type"
    Public Const Text30 As String = "c_ML"
    Public Const Number16 As String = "c_Actual_FV"
    Public Const Number17 As String = "c_Performance"
    Public Const Number18 As String = "c_ActsOUT"
    Public Const Number19 As String = "c_ActsIN"
    Public Const Number20 As String = "c_FV"
    Public Const OutlineCode7 As String = "c_Alt_WBS"
    Public Const OutlineCode8 As String = "c_Contractor"
    Public Const Cost2 As String = "c_ItemCost_IN"
    Public Const Cost3 As String = "c_ItemCost_OUT"
    Public Const OutlineCode9 As String = "c_Contracts_OUT"
    Public Const OutlineCode10 As String = "c_Contracts_IN"
    Public Const OutlineCode7s As String = "c_Alt_WBS_Rpt"
    Public Const OutlineCode8s As String = "c_Contractor_h"
    Public Const OutlineCode9s As String = "c_Contracts_OUT_h"
    Public Const OutlineCode10s As String = "c_Contracts_IN_h"

    ''' <summary>
    ''' Checks each solution field by name and creates the missing ones, together with a lookup
    ''' table first where the field needs one. Each field's outcome is appended to the form's log.
    ''' </summary>
    Public Sub AddCF(pj As MSProject.Project)

        Dim URL As String = pj.ServerURL
        ' CF_Created is reset on every run and set True by any branch that calls CreateCF.
        ' Afterwards it tells whether at least one field was sent for creation. It stays False
        ' when every field already existed.
        CF_Created = False
        ' Any exception that escapes here ends the run. The fields after the failing one are
        ' neither checked nor created, and only the message reaches the log.
        Dim CFClient As SvcCustomFields.CustomFieldsClient = Nothing
        Dim LtClient As SvcLookupTable.LookupTableClient = Nothing
        Try
            'сохраняем активную форму
            PSFormActive = CType(System.Windows.Forms.Form.ActiveForm, DALREBEX_PS_Settings)

            Dim bind As System.ServiceModel.Channels.Binding = GetBinding(pj)
            ' Each endpoint is ServerURL with a service path appended, so ServerURL has to be the
            ' site root the paths are relative to.
            Dim customFieldsEndPointAdd As EndpointAddress = New EndpointAddress(URL + CUSTOMFIELDS_SERVICE_PATH)

            CFClient = New SvcCustomFields.CustomFieldsClient(bind, customFieldsEndPointAdd)
            ' Both clients allow impersonation, so the server can act as the signed-in Windows
            ' user. The lookup-table client below is set the same way.
            CFClient.ChannelFactory.Credentials.Windows.AllowedImpersonationLevel = System.Security.Principal.TokenImpersonationLevel.Impersonation

            Dim LookupTableWSEndpointAddress As EndpointAddress = New EndpointAddress(URL + LOOKUPTABLE_SERVICE_PATH)
            LtClient = New SvcLookupTable.LookupTableClient(bind, LookupTableWSEndpointAddress)
            LtClient.ChannelFactory.Credentials.Windows.AllowedImpersonationLevel = System.Security.Principal.TokenImpersonationLevel.Impersonation

            ' The filter limits which columns come back. CF_Exists reads only MD_PROP_NAME.
            Dim f As Microsoft.Office.Project.Server.Library.Filter = GetCF_Filter()
            ' The field list is read once, and every CF_Exists check below works on this snapshot.
            ' Each name is checked only once per run, so fields created during the run are never
            ' looked up again.
            Dim CFDs As SvcCustomFields.CustomFieldDataSet = CFClient.ReadCustomFields(f.GetXml(), False)

            ' Field names are the only identity checked. If one of the name constants changes, the
            ' next run treats the field as missing and creates a second field under the new name,
            ' while the old one stays on the server.
            If CF_Exists(Flag20, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Flag20, "Указывает ведущую задачу в пределах составной СМР и ведущее назначение в пределах СМР-задачи", CFClient, 17, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Flag20, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Flag20, vbCrLf)
            End If

            If CF_Exists(Flag17, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Flag17, "Указывает ресурс, который может быть выбран в качестве Подрядчика для СМР задачи. Назначение этого ресурса на задачу может быть 'Ведущим'", CFClient, 17, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.ResourceEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Flag17, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Flag17, vbCrLf)
            End If

            If CF_Exists(Flag19, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Flag19, "Указывает режим Планирования (Ложь) или Выполнения (Истина) для задачи. В режиме Выполнения Стоимость_OUT не пересчитывается при изменении объема или расценок СМР-задачи", CFClient, 17, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Flag19, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Flag19, vbCrLf)
            End If

            If CF_Exists(Number20, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Number20, "Указывает Физический Объем СМР-задачи в единицах измерения, определенных в поле  'ЕИ'.", CFClient, 15, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Number20, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Number20, vbCrLf)
            End If

            If CF_Exists(Number19, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Number19, "Указывает сумму по Актам Выполненных работ, закрытых с Подрядчиком.", CFClient, 15, 3, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Number19, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Number19, vbCrLf)
            End If

            If CF_Exists(Number18, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Number18, "Указывает сумму по Актам Выполненных работ, закрытых с Заказчиком.", CFClient, 15, 3, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Number18, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Number18, vbCrLf)
            End If

            If CF_Exists(Number17, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Number17, "Указывает Производительность  - ЕИ в день.", CFClient, 15, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Number17, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Number17, vbCrLf)
            End If

            If CF_Exists(Number16, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Number16, "Указывает Фактический Физический Объем СМР-задачи в единицах измерения, определенных в поле  'ЕИ'.", CFClient, 15, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Number16, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Number16, vbCrLf)
            End If

            If CF_Exists(Cost2, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Cost2, "Указывает Входную Расценку СМР-задачи (Rascenka_IN).", CFClient, 9, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Cost2, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Cost2, vbCrLf)
            End If

            If CF_Exists(Cost3, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(Cost3, "Указывает Выходную Расценку СМР-задачи (Rascenka_OUT).", CFClient, 9, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Cost3, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Cost3, vbCrLf)
            End If

            ' The lookup table has to exist on the server before the field that points to it,
            ' because CreateCF writes its GUID into MD_LOOKUP_TABLE_UID. The helper resets the
            ' GUID to Empty when the table call fails, and the check below relies only on that.
            If CF_Exists(Text29, CFDs) = False Then
                Dim Text29LtGuid As Guid = Guid.Empty
                Dim Text29ltValueGuid As Guid = Guid.Empty
                CreateTextLT(LtClient, "c_Type_LT", Text29LtGuid, Text29ltValueGuid)

                ' When the table was not stored, the field is skipped and only logged, so a later
                ' run sees it as missing and tries table and field again.
                If Text29LtGuid <> Guid.Empty Then
                    'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                    CreateCF(Text29, "Указывает Вид Задачи (СМР, Платеж, МатОбр). Используется в решении по управлению строительными проектами.", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Text29LtGuid, Guid.Empty)
                    If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Text29, vbCrLf)
                    CF_Created = True
                Else
                    PSFormActive.LogOutput.Text = String.Format("{0}Таблица подстановки для поля '{1}' не создана. Поле также не будет создано!", PSFormActive.LogOutput.Text, Text29)
                End If

            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Text29, vbCrLf)
            End If

            If CF_Exists(Text30, CFDs) = False Then
                Dim Text30LtGuid As Guid = Guid.Empty
                Dim Text30ltValueGuid As Guid = Guid.Empty
                CreateMatLbLT(LtClient, "c_ML_LT", Text30LtGuid, Text30ltValueGuid)

                If Text30LtGuid <> Guid.Empty Then
                    'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                    CreateCF(Text30, "Указывает Единицы Измерения физического объема СМР-задачи.", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Text30LtGuid, Guid.Empty)
                    If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, Text30, vbCrLf)
                    CF_Created = True
                Else
                    PSFormActive.LogOutput.Text = String.Format("{0}Таблица подстановки для поля '{1}' не создана. Поле также не будет создано!", PSFormActive.LogOutput.Text, Text30)
                End If
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, Text30, vbCrLf)
            End If

            If CF_Exists(OutlineCode10s, CFDs) = False Then
                Dim LtGuid As Guid = Guid.Empty
                Dim LtValueGuid As Guid = Guid.Empty
                ' The IN and OUT contract fields use the same helper with different table names,
                ' so each field gets a separate table.
                CreateDogINOUT_LT(LtClient, "c_Contracts_IN_h_LT", LtGuid, LtValueGuid)

                If LtGuid <> Guid.Empty Then
                    'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                    CreateCF(OutlineCode10s, "Дублирует Договор_IN в серверное поле с таблицей подстановки", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), LtGuid, Guid.Empty, True)
                    If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode10s, vbCrLf)
                    CF_Created = True
                Else
                    PSFormActive.LogOutput.Text = String.Format("{0}Таблица подстановки для поля '{1}' не создана. Поле также не будет создано!", PSFormActive.LogOutput.Text, OutlineCode10s)
                End If
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode10s, vbCrLf)
            End If

            If CF_Exists(OutlineCode9s, CFDs) = False Then
                Dim LtGuid As Guid = Guid.Empty
                Dim LtValueGuid As Guid = Guid.Empty
                CreateDogINOUT_LT(LtClient, "c_Contracts_OUT_h_LT", LtGuid, LtValueGuid)

                If LtGuid <> Guid.Empty Then
                    'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                    CreateCF(OutlineCode9s, "Дублирует Договор_OUT в серверное поле с таблицей подстановки", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), LtGuid, Guid.Empty, True)
                    If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode9s, vbCrLf)
                    CF_Created = True
                Else
                    PSFormActive.LogOutput.Text = String.Format("{0}Таблица подстановки для поля '{1}' не создана. Поле также не будет создано!", PSFormActive.LogOutput.Text, OutlineCode9s)
                End If
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode9s, vbCrLf)
            End If

            If CF_Exists(OutlineCode7s, CFDs) = False Then
                Dim LtGuid As Guid = Guid.Empty
                Dim LtValueGuid As Guid = Guid.Empty
                CreateBudgetStruc_LT(LtClient, "c_Alt_WBS_Rpt_LT", LtGuid, LtValueGuid)

                If LtGuid <> Guid.Empty Then
                    'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                    CreateCF(OutlineCode7s, "Дублирует БджСтроки в серверное поле с таблицей подстановки", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), LtGuid, Guid.Empty, True)
                    If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode7s, vbCrLf)
                    CF_Created = True
                Else
                    PSFormActive.LogOutput.Text = String.Format("{0}Таблица подстановки для поля '{1}' не создана. Поле также не будет создано!", PSFormActive.LogOutput.Text, OutlineCode7s)
                End If
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode7s, vbCrLf)
            End If

            If CF_Exists(OutlineCode8s, CFDs) = False Then
                Dim LtGuid As Guid = Guid.Empty
                Dim LtValueGuid As Guid = Guid.Empty
                CreateSubConStruc_LT(LtClient, "c_Contractor_h_LT", LtGuid, LtValueGuid)

                If LtGuid <> Guid.Empty Then
                    'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                    CreateCF(OutlineCode8s, "Дублирует поле Подрядчик в серверное поле с таблицей подстановки", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), LtGuid, Guid.Empty, True)
                    If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode8s, vbCrLf)
                    CF_Created = True
                Else
                    PSFormActive.LogOutput.Text = String.Format("{0}Таблица подстановки для поля '{1}' не создана. Поле также не будет создано!", PSFormActive.LogOutput.Text, OutlineCode8s)
                End If
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode8s, vbCrLf)
            End If

            ' OutlineCode7 to OutlineCode10 are created with type 21 and no lookup table. The _h
            ' and _Rpt fields above each get a table of their own first.
            If CF_Exists(OutlineCode7, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(OutlineCode7, "Дублирует Бюджетные Строки Заказчика для не ведущих назначений ресурсов СМР задач.", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty, True)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode7, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode7, vbCrLf)
            End If

            If CF_Exists(OutlineCode8, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(OutlineCode8, "Дублирует Подрядчика для не ведущих назначений ресурсов СМР задач.", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty, True)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode8, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode8, vbCrLf)
            End If

            If CF_Exists(OutlineCode9, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(OutlineCode9, "Дублирует Договор_OUT", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty, True)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode9, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode9, vbCrLf)
            End If

            If CF_Exists(OutlineCode10, CFDs) = False Then
                'НУжно создать серверное поле нужного типа, подставляя в создаваемое типовое поле с типовой подстановкой
                CreateCF(OutlineCode10, "Дублирует Договор_IN", CFClient, 21, 10, New Guid(Microsoft.Office.Project.Server.Library.EntityCollection.Entities.TaskEntity.UniqueId), Guid.Empty, Guid.Empty, True)
                If CF_LastCreateOk Then PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' успешно создано на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode10, vbCrLf)
                CF_Created = True
            Else
                PSFormActive.LogOutput.Text = String.Format("{0}Корпоративное Поле '{1}' уже существует на сервере.{2}", PSFormActive.LogOutput.Text, OutlineCode10, vbCrLf)
            End If

        Catch firstExp As System.Web.Services.Protocols.SoapException
            If PSFormActive IsNot Nothing Then PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & firstExp.Message & vbCrLf
        Catch exc As Exception
            If PSFormActive IsNot Nothing Then PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & exc.Message & vbCrLf
        Finally
            CloseClient(CFClient)
            CloseClient(LtClient)
        End Try

    End Sub

    Private Sub CloseClient(client As ICommunicationObject)
        If client Is Nothing Then Return
        Try
            If client.State = CommunicationState.Faulted Then
                client.Abort()
            Else
                client.Close()
            End If
        Catch
            client.Abort()
        End Try
    End Sub

    ' Создаём строения корпоративных полей
    Private Sub CreateCF(CF_Name As String, CF_Description As String, customFields As SvcCustomFields.CustomFieldsClient, CF_Type As Byte, rollup As Byte, entityTypeUid As Guid, lookupTableUid As Guid, ltRowDefaultUid As Guid, Optional RollDownToASGN As Boolean = False)


        ' One data set with one row per call, so each field is sent to the server on its own.
        Dim customFieldDs As New SvcCustomFields.CustomFieldDataSet
        Dim customFieldRow As SvcCustomFields.CustomFieldDataSet.CustomFieldsRow = customFieldDs.CustomFields.NewCustomFieldsRow()

        ' Every call makes a new property GUID. Two calls with the same name would send two rows
        ' with different GUIDs, so the name check in AddCF is what keeps a field from being sent
        ' twice.
        Dim propUid As Guid = Guid.NewGuid()
        customFieldRow.MD_PROP_UID = propUid
        customFieldRow.MD_AGGREGATION_TYPE_ENUM = rollup
        customFieldRow.MD_ENT_TYPE_UID = entityTypeUid
        customFieldRow.MD_PROP_NAME = CF_Name
        customFieldRow.MD_PROP_IS_REQUIRED = False
        customFieldRow.MD_PROP_IS_LEAF_NODE_ONLY = False
        customFieldRow.MD_PROP_TYPE_ENUM = CF_Type
        customFieldRow.MD_PROP_DESCRIPTION = CF_Description
        customFieldRow.MD_PROP_ROLLDOWN_TO_ASSN = RollDownToASGN

        ' Добавляем таблицу подстановки, если она есть 
        If lookupTableUid = Guid.Empty Then
            customFieldRow.SetMD_LOOKUP_TABLE_UIDNull()
        Else
            customFieldRow.MD_LOOKUP_TABLE_UID = lookupTableUid
        End If

        ' The default value follows the same rule: Empty means no default, and the column is
        ' nulled.
        If ltRowDefaultUid = Guid.Empty Then
            customFieldRow.SetMD_PROP_DEFAULT_VALUENull()
        Else
            customFieldRow.MD_PROP_DEFAULT_VALUE = ltRowDefaultUid
        End If

        customFieldDs.CustomFields.Rows.Add(customFieldRow)

        ' Errors are logged and not rethrown, so AddCF goes on to the next field.
        Try
            Dim validateOnly As Boolean = False 'default false
            Dim processNow As Boolean = True 'default false
            CF_LastCreateOk = False
            customFields.CreateCustomFields(customFieldDs, validateOnly, processNow)
            CF_LastCreateOk = True
        Catch firstExp As System.Web.Services.Protocols.SoapException
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & firstExp.Message & vbCrLf
        Catch exc As Exception
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & exc.Message & vbCrLf
        End Try

    End Sub

    ''' <summary>
    ''' Builds the task-type lookup table with six fixed values in one data set and sends it in a
    ''' single call. The out GUID is Empty when the call fails.
    ''' </summary>
    Private Sub CreateTextLT(LookupTableWS As SvcLookupTable.LookupTableClient, Text29_LTName As String, ByRef Text29_LT_Guid As Guid, ByRef Text29_DefaultValueGuid As Guid)
        ' List of Lookup Table GUIDs that are collected during Reading project or Projects
        Dim lkpTblDS As New SvcLookupTable.LookupTableMultiLangDataSet
        ' It seems we have to add new GUID for new masks and new Project structure GUID, too
        ' For the centralized Lookup Tables, we create them only once on the server and on surce project 
        ' For the de-centralized Lookup Tables and custom fields: We create them not only on server, but on every project inside project structure
        ' We address the duplicated Name of the cf changing
        ' Begin Add the first Lookup Table
        Dim LokUpTableRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTablesRow = lkpTblDS.LookupTables.NewLookupTablesRow
        ' The table GUID is made here on the client rather than returned by the server. That lets
        ' it go back through the ByRef argument and be used for the field without a second read.
        Dim ltGuid As Guid = Guid.NewGuid()
        LokUpTableRow.LT_UID = ltGuid
        Text29_LT_Guid = LokUpTableRow.LT_UID
        LokUpTableRow.LT_FILL_ALL_LEVELS = False
        ' Every mask and value row below uses the same LCID 1049. A row with a different LCID
        ' would not be in the table's primary language.
        LokUpTableRow.LT_PRIMARY_LCID = 1049
        LokUpTableRow.LT_SORT_ORDER_ENUM = 1
        LokUpTableRow.LT_NAME = Text29_LTName
        lkpTblDS.LookupTables.Rows.Add(LokUpTableRow)

        ' We create the custom field without any mask

        Dim TextLTMaskStr As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskStructuresRow = lkpTblDS.LookupTableMaskStructures.NewLookupTableMaskStructuresRow
        TextLTMaskStr.LT_UID = LokUpTableRow.LT_UID
        ' One level with LENGTH 0 gives a flat list of values of any length.
        TextLTMaskStr.LT_MASK_STRUCT_LENGTH = 0
        TextLTMaskStr.LT_MASK_STRUCT_LEVEL = 1
        TextLTMaskStr.LT_MASK_STRUCT_TYPE_ENUM = 3
        lkpTblDS.LookupTableMaskStructures.Rows.Add(TextLTMaskStr)

        Dim MaskValue As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskValuesRow = lkpTblDS.LookupTableMaskValues.NewLookupTableMaskValuesRow()
        MaskValue.LCID = 1049
        MaskValue.LT_UID = LokUpTableRow.LT_UID
        MaskValue.LT_MASK_STRUCT_LEVEL = 1
        ' The separator only matters once a table has more than one level. It is kept so the mask
        ' row is complete.
        MaskValue.LT_MASK_VALUE_SEPARATOR = "."
        lkpTblDS.LookupTableMaskValues.Rows.Add(MaskValue)

        ' Create a structure without mask
        ' End Add the first Lookup Table values in 1049 (default) Language
        Dim lktValStrRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableStructuresRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
        ' Each of the six fixed values gets its own structure row, tied to its value row by
        ' LT_STRUCT_UID.
        lktValStrRow.LT_UID = LokUpTableRow.LT_UID
        lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
        lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

        ' create a new lookup table values without mask
        Dim lktValRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableValuesRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
        lktValRow.LCID = 1049
        lktValRow.LT_VALUE_DESC = "Строительно Монтажные Работы"
        lktValRow.LT_VALUE_TEXT = "СМР"
        lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
        lkpTblDS.LookupTableValues.Rows.Add(lktValRow)

        lktValStrRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
        lktValStrRow.LT_UID = LokUpTableRow.LT_UID
        lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
        lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

        ' create a new lookup table values without mask
        lktValRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
        lktValRow.LCID = 1049
        lktValRow.LT_VALUE_DESC = "СМР Контрольные Операции"
        lktValRow.LT_VALUE_TEXT = "СМР_КО"
        lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
        lkpTblDS.LookupTableValues.Rows.Add(lktValRow)

        lktValStrRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
        lktValStrRow.LT_UID = LokUpTableRow.LT_UID
        lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
        lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

        ' create a new lookup table values without mask
        lktValRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
        lktValRow.LCID = 1049
        lktValRow.LT_VALUE_DESC = "Закупки материалов, оборудования и комплектующих"
        lktValRow.LT_VALUE_TEXT = "Закупки"
        lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
        lkpTblDS.LookupTableValues.Rows.Add(lktValRow)

        lktValStrRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
        lktValStrRow.LT_UID = LokUpTableRow.LT_UID
        lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
        lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

        ' create a new lookup table values without mask
        lktValRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
        lktValRow.LCID = 1049
        lktValRow.LT_VALUE_DESC = "Платежи Заказчика и оплаты Подрядчикам"
        lktValRow.LT_VALUE_TEXT = "Платеж"
        lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
        lkpTblDS.LookupTableValues.Rows.Add(lktValRow)

        lktValStrRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
        lktValStrRow.LT_UID = LokUpTableRow.LT_UID
        lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
        lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

        ' create a new lookup table values without mask
        lktValRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
        lktValRow.LCID = 1049
        lktValRow.LT_VALUE_DESC = "Прочие задачи"
        lktValRow.LT_VALUE_TEXT = "Прочие"
        lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
        lkpTblDS.LookupTableValues.Rows.Add(lktValRow)

        lktValStrRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
        lktValStrRow.LT_UID = LokUpTableRow.LT_UID
        lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
        lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

        ' create a new lookup table values without mask
        lktValRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
        lktValRow.LCID = 1049
        lktValRow.LT_VALUE_DESC = "Административные задачи"
        lktValRow.LT_VALUE_TEXT = "Админ"
        lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
        lkpTblDS.LookupTableValues.Rows.Add(lktValRow)
        ' Holds the structure UID of the last value added, "Админ". Reordering the value blocks
        ' changes which value this points to.
        Text29_DefaultValueGuid = lktValStrRow.LT_STRUCT_UID

        Try
            Dim validateOnly As Boolean = False 'default false
            Dim processNow As Boolean = True 'default false
            LookupTableWS.CreateLookupTablesMultiLang(lkpTblDS, validateOnly, processNow)
        Catch firstExp As System.Web.Services.Protocols.SoapException
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & firstExp.Message & vbCrLf
            ' Resetting the out GUID to Empty tells AddCF that no table exists, so it does not
            ' create a field linked to a table the server never kept.
            Text29_LT_Guid = Guid.Empty
        Catch exc As Exception
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & exc.Message & vbCrLf
            Text29_LT_Guid = Guid.Empty
        End Try

    End Sub

    ' Создание таблицы подстановки для поля Текст30 (единицы измерения объема).
    Private Sub CreateMatLbLT(LookupTableWS As SvcLookupTable.LookupTableClient, Text30_LTName As String, ByRef Text30_LT_Guid As Guid, ByRef Text30_DefaultValueGuid As Guid)
        ' List of Lookup Table GUIDs that are collected during Reading project or Projects
        Dim lkpTblDS As New SvcLookupTable.LookupTableMultiLangDataSet
        ' It seems we have to add new GUID for new masks and new Project structure GUID, too
        ' For the centralized Lookup Tables, we create them only once on the server and on surce project 
        ' For the de-centralized Lookup Tables and custom fields: We create them not only on server, but on every project inside project structure
        ' We address the duplicated Name of the cf changing
        ' Begin Add the first Lookup Table
        Dim LokUpTableRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTablesRow = lkpTblDS.LookupTables.NewLookupTablesRow
        Dim ltGuid As Guid = Guid.NewGuid()
        LokUpTableRow.LT_UID = ltGuid
        Text30_LT_Guid = LokUpTableRow.LT_UID
        LokUpTableRow.LT_FILL_ALL_LEVELS = False
        LokUpTableRow.LT_PRIMARY_LCID = 1049
        LokUpTableRow.LT_SORT_ORDER_ENUM = 1
        LokUpTableRow.LT_NAME = Text30_LTName
        lkpTblDS.LookupTables.Rows.Add(LokUpTableRow)

        ' We create the custom field without any mask

        Dim TextLTMaskStr As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskStructuresRow = lkpTblDS.LookupTableMaskStructures.NewLookupTableMaskStructuresRow
        TextLTMaskStr.LT_UID = LokUpTableRow.LT_UID
        TextLTMaskStr.LT_MASK_STRUCT_LENGTH = 0
        TextLTMaskStr.LT_MASK_STRUCT_LEVEL = 1
        TextLTMaskStr.LT_MASK_STRUCT_TYPE_ENUM = 3
        lkpTblDS.LookupTableMaskStructures.Rows.Add(TextLTMaskStr)


        Dim MaskValue As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskValuesRow = lkpTblDS.LookupTableMaskValues.NewLookupTableMaskValuesRow()
        MaskValue.LCID = 1049
        MaskValue.LT_UID = LokUpTableRow.LT_UID
        MaskValue.LT_MASK_STRUCT_LEVEL = 1
        MaskValue.LT_MASK_VALUE_SEPARATOR = "."
        lkpTblDS.LookupTableMaskValues.Rows.Add(MaskValue)

        ' End Add the first Lookup Table values in 1049 (default) Language
        ' Begin Add Lookup Table Values
        Dim lktValStrRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableStructuresRow
        Dim lktValRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableValuesRow

        Dim i As Integer = 1
        Dim val1 As String, val2 As String
        Dim app As MSProject.Application = Globals.Connect.Application
        Dim FinishWhile As Boolean = False

        ' i starts at 1 and becomes each value's LT_VALUE_SORT_INDEX, so the server table keeps
        ' the local order. For example, with three local values the rows get sort indexes 1, 2 and
        ' 3, and the call with i = 4 throws and stops the loop. With an empty local list no value
        ' rows are added, and the table is created with only its mask.
        Do
            Try
                ' The value text and its description are read with the same index i. If the
                ' description call throws after the value call succeeded, that pair is dropped and
                ' the loop ends.
                val1 = app.CustomFieldValueListGetItem(MSProject.PjCustomField.pjCustomTaskText30, MSProject.PjValueListItem.pjValueListValue, i)
                val2 = app.CustomFieldValueListGetItem(MSProject.PjCustomField.pjCustomTaskText30, MSProject.PjValueListItem.pjValueListDescription, i)
                ' create the new lookup table structure
                lktValStrRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
                lktValStrRow.LT_UID = LokUpTableRow.LT_UID
                lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
                lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

                ' create a new lookup table values
                lktValRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
                lktValRow.LCID = 1049
                lktValRow.LT_VALUE_SORT_INDEX = i
                lktValRow.LT_VALUE_DESC = val2
                lktValRow.LT_VALUE_TEXT = val1
                lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
                lkpTblDS.LookupTableValues.Rows.Add(lktValRow)

                i = i + 1
            Catch
                FinishWhile = True
            End Try
        Loop Until FinishWhile

        ' This table is created with no default value, so the out argument is always Empty.
        Text30_DefaultValueGuid = Guid.Empty
        Try
            Dim validateOnly As Boolean = False 'default false
            Dim processNow As Boolean = True 'default false
            LookupTableWS.CreateLookupTablesMultiLang(lkpTblDS, validateOnly, processNow)
        Catch firstExp As System.Web.Services.Protocols.SoapException
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & firstExp.Message & vbCrLf
            Text30_LT_Guid = Guid.Empty
        Catch exc As Exception
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & exc.Message & vbCrLf
            Text30_LT_Guid = Guid.Empty
        End Try
    End Sub

    'Создание таблицы подстановки Договора_IN_OUT_h
    Private Sub CreateDogINOUT_LT(LookupTableWS As SvcLookupTable.LookupTableClient, Text30_LTName As String, ByRef Text30_LT_Guid As Guid, ByRef Text30_DefaultValueGuid As Guid)

        ' List of Lookup Table GUIDs that are collected during Reading project or Projects
        Dim lkpTblDS As New SvcLookupTable.LookupTableMultiLangDataSet

        ' It seems we have to add new GUID for new masks and new Project structure GUID, too
        ' For the centralized Lookup Tables, we create them only once on the server and on surce project 
        ' For the de-centralized Lookup Tables and custom fields: We create them not only on server, but on every project inside project structure
        ' We address the duplicated Name of the cf changing

        ' Begin Add the first Lookup Table
        Dim LokUpTableRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTablesRow = lkpTblDS.LookupTables.NewLookupTablesRow
        Dim ltGuid As Guid = Guid.NewGuid()
        LokUpTableRow.LT_UID = ltGuid
        Text30_LT_Guid = LokUpTableRow.LT_UID
        LokUpTableRow.LT_FILL_ALL_LEVELS = False
        LokUpTableRow.LT_PRIMARY_LCID = 1049
        LokUpTableRow.LT_SORT_ORDER_ENUM = 1
        LokUpTableRow.LT_NAME = Text30_LTName
        lkpTblDS.LookupTables.Rows.Add(LokUpTableRow)

        'create the new lookup table structure for h tables
        For j As Integer = 1 To 4
            ' create a mask
            Dim TextLTMaskStr As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskStructuresRow = lkpTblDS.LookupTableMaskStructures.NewLookupTableMaskStructuresRow
            TextLTMaskStr.LT_UID = LokUpTableRow.LT_UID
            TextLTMaskStr.LT_MASK_STRUCT_LENGTH = 0
            TextLTMaskStr.LT_MASK_STRUCT_LEVEL = j
            TextLTMaskStr.LT_MASK_STRUCT_TYPE_ENUM = 3
            lkpTblDS.LookupTableMaskStructures.Rows.Add(TextLTMaskStr)

            Dim MaskValue As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskValuesRow = lkpTblDS.LookupTableMaskValues.NewLookupTableMaskValuesRow()
            MaskValue.LCID = 1049
            MaskValue.LT_UID = LokUpTableRow.LT_UID
            MaskValue.LT_MASK_STRUCT_LEVEL = j
            MaskValue.LT_MASK_VALUE_SEPARATOR = "."
            lkpTblDS.LookupTableMaskValues.Rows.Add(MaskValue)
        Next

        Dim lktValStrRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableStructuresRow
        Dim lktValRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableValuesRow

        Dim val1 As String, val2 As String
        Dim app As MSProject.Application = Globals.Connect.Application

        ' create the new lookup table structure
        lktValStrRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
        lktValStrRow.LT_UID = LokUpTableRow.LT_UID
        lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
        lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

        ' create a new lookup table values
        val1 = "Нет"
        val2 = ""
        lktValRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
        lktValRow.LCID = 1049
        lktValRow.LT_VALUE_SORT_INDEX = 1
        lktValRow.LT_VALUE_DESC = val2
        lktValRow.LT_VALUE_TEXT = val1
        lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
        lkpTblDS.LookupTableValues.Rows.Add(lktValRow)

        ' End Add Lookup Table Values
        Text30_DefaultValueGuid = Guid.Empty

        Try
            Dim validateOnly As Boolean = False 'default false
            Dim processNow As Boolean = True 'default false
            LookupTableWS.CreateLookupTablesMultiLang(lkpTblDS, validateOnly, processNow)
        Catch firstExp As System.Web.Services.Protocols.SoapException
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & firstExp.Message & vbCrLf
            Text30_LT_Guid = Guid.Empty
        Catch exc As Exception
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & exc.Message & vbCrLf
            Text30_LT_Guid = Guid.Empty
        End Try

    End Sub

    ' Создание таблицы подстановки для не ведущих бюджетных строк
    Private Sub CreateBudgetStruc_LT(LookupTableWS As SvcLookupTable.LookupTableClient, Text30_LTName As String, ByRef Text30_LT_Guid As Guid, ByRef Text30_DefaultValueGuid As Guid)

        ' List of Lookup Table GUIDs that are collected during Reading project or Projects
        Dim lkpTblDS As New SvcLookupTable.LookupTableMultiLangDataSet

        ' It seems we have to add new GUID for new masks and new Project structure GUID, too
        ' For the centralized Lookup Tables, we create them only once on the server and on surce project 
        ' For the de-centralized Lookup Tables and custom fields: We create them not only on server, but on every project inside project structure
        ' We address the duplicated Name of the cf changing

        ' Begin Add the first Lookup Table
        Dim LokUpTableRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTablesRow = lkpTblDS.LookupTables.NewLookupTablesRow
        Dim ltGuid As Guid = Guid.NewGuid()
        LokUpTableRow.LT_UID = ltGuid
        Text30_LT_Guid = LokUpTableRow.LT_UID
        LokUpTableRow.LT_FILL_ALL_LEVELS = False
        LokUpTableRow.LT_PRIMARY_LCID = 1049
        LokUpTableRow.LT_SORT_ORDER_ENUM = 1
        LokUpTableRow.LT_NAME = Text30_LTName
        lkpTblDS.LookupTables.Rows.Add(LokUpTableRow)

        'create the new lookup table structure for h tables
        For j As Integer = 1 To 10
            ' create a mask
            Dim TextLTMaskStr As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskStructuresRow = lkpTblDS.LookupTableMaskStructures.NewLookupTableMaskStructuresRow
            TextLTMaskStr.LT_UID = LokUpTableRow.LT_UID
            TextLTMaskStr.LT_MASK_STRUCT_LENGTH = 0
            TextLTMaskStr.LT_MASK_STRUCT_LEVEL = j
            TextLTMaskStr.LT_MASK_STRUCT_TYPE_ENUM = 3
            lkpTblDS.LookupTableMaskStructures.Rows.Add(TextLTMaskStr)

            Dim MaskValue As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskValuesRow = lkpTblDS.LookupTableMaskValues.NewLookupTableMaskValuesRow()
            MaskValue.LCID = 1049
            MaskValue.LT_UID = LokUpTableRow.LT_UID
            MaskValue.LT_MASK_STRUCT_LEVEL = j
            MaskValue.LT_MASK_VALUE_SEPARATOR = "."
            lkpTblDS.LookupTableMaskValues.Rows.Add(MaskValue)
        Next

        Dim lktValStrRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableStructuresRow
        Dim lktValRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableValuesRow

        Dim val1 As String, val2 As String
        Dim app As MSProject.Application = Globals.Connect.Application

        ' create the new lookup table structure
        lktValStrRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
        lktValStrRow.LT_UID = LokUpTableRow.LT_UID
        lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
        lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

        ' create a new lookup table values
        val1 = "Нет"
        val2 = ""
        lktValRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
        lktValRow.LCID = 1049
        lktValRow.LT_VALUE_SORT_INDEX = 1
        lktValRow.LT_VALUE_DESC = val2
        lktValRow.LT_VALUE_TEXT = val1
        lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
        lkpTblDS.LookupTableValues.Rows.Add(lktValRow)

        ' End Add Lookup Table Values
        Text30_DefaultValueGuid = Guid.Empty

        Try
            Dim validateOnly As Boolean = False 'default false
            Dim processNow As Boolean = True 'default false
            LookupTableWS.CreateLookupTablesMultiLang(lkpTblDS, validateOnly, processNow)
        Catch firstExp As System.Web.Services.Protocols.SoapException
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & firstExp.Message & vbCrLf
            Text30_LT_Guid = Guid.Empty
        Catch exc As Exception
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & exc.Message & vbCrLf
            Text30_LT_Guid = Guid.Empty
        End Try

    End Sub

    ' Создание таблицы подстановки для подрядчиков
    Private Sub CreateSubConStruc_LT(LookupTableWS As SvcLookupTable.LookupTableClient, Text30_LTName As String, ByRef Text30_LT_Guid As Guid, ByRef Text30_DefaultValueGuid As Guid)

        ' List of Lookup Table GUIDs that are collected during Reading project or Projects
        Dim lkpTblDS As New SvcLookupTable.LookupTableMultiLangDataSet

        ' It seems we have to add new GUID for new masks and new Project structure GUID, too
        ' For the centralized Lookup Tables, we create them only once on the server and on surce project 
        ' For the de-centralized Lookup Tables and custom fields: We create them not only on server, but on every project inside project structure
        ' We address the duplicated Name of the cf changing

        ' Begin Add the first Lookup Table
        Dim LokUpTableRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTablesRow = lkpTblDS.LookupTables.NewLookupTablesRow
        Dim ltGuid As Guid = Guid.NewGuid()
        LokUpTableRow.LT_UID = ltGuid
        Text30_LT_Guid = LokUpTableRow.LT_UID
        LokUpTableRow.LT_FILL_ALL_LEVELS = False
        LokUpTableRow.LT_PRIMARY_LCID = 1049
        LokUpTableRow.LT_SORT_ORDER_ENUM = 1
        LokUpTableRow.LT_NAME = Text30_LTName
        lkpTblDS.LookupTables.Rows.Add(LokUpTableRow)

        ' We create the custom field without any mask
        Dim TextLTMaskStr As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskStructuresRow = lkpTblDS.LookupTableMaskStructures.NewLookupTableMaskStructuresRow
        TextLTMaskStr.LT_UID = LokUpTableRow.LT_UID
        TextLTMaskStr.LT_MASK_STRUCT_LENGTH = 0
        TextLTMaskStr.LT_MASK_STRUCT_LEVEL = 1
        TextLTMaskStr.LT_MASK_STRUCT_TYPE_ENUM = 3
        lkpTblDS.LookupTableMaskStructures.Rows.Add(TextLTMaskStr)

        Dim MaskValue As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableMaskValuesRow = lkpTblDS.LookupTableMaskValues.NewLookupTableMaskValuesRow()
        MaskValue.LCID = 1049
        MaskValue.LT_UID = LokUpTableRow.LT_UID
        MaskValue.LT_MASK_STRUCT_LEVEL = 1
        MaskValue.LT_MASK_VALUE_SEPARATOR = "."
        lkpTblDS.LookupTableMaskValues.Rows.Add(MaskValue)

        ' End Add the first Lookup Table values in 1049 (default) Language
        ' Begin Add Lookup Table Values
        Dim lktValRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableValuesRow
        Dim val1 As String, val2 As String
        Dim app As MSProject.Application = Globals.Connect.Application

        ' create the new lookup table structure
        Dim lktValStrRow As SvcLookupTable.LookupTableMultiLangDataSet.LookupTableStructuresRow = lkpTblDS.LookupTableStructures.NewLookupTableStructuresRow()
        lktValStrRow.LT_UID = LokUpTableRow.LT_UID
        lktValStrRow.LT_STRUCT_UID = Guid.NewGuid
        lkpTblDS.LookupTableStructures.Rows.Add(lktValStrRow)

        ' create a new lookup table values
        val1 = "Нет"
        val2 = ""
        lktValRow = lkpTblDS.LookupTableValues.NewLookupTableValuesRow()
        lktValRow.LCID = 1049
        lktValRow.LT_VALUE_SORT_INDEX = 1
        lktValRow.LT_VALUE_DESC = val2
        lktValRow.LT_VALUE_TEXT = val1
        lktValRow.LT_STRUCT_UID = lktValStrRow.LT_STRUCT_UID
        lkpTblDS.LookupTableValues.Rows.Add(lktValRow)

        Text30_DefaultValueGuid = Guid.Empty

        ' End Add Lookup Table Values

        Try
            Dim validateOnly As Boolean = False 'default false
            Dim processNow As Boolean = True 'default false
            LookupTableWS.CreateLookupTablesMultiLang(lkpTblDS, validateOnly, processNow)
        Catch firstExp As System.Web.Services.Protocols.SoapException
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & firstExp.Message & vbCrLf
            Text30_LT_Guid = Guid.Empty
        Catch exc As Exception
            PSFormActive.LogOutput.Text = PSFormActive.LogOutput.Text & exc.Message & vbCrLf
            Text30_LT_Guid = Guid.Empty
        End Try

    End Sub

    ' Проверяет наличие поля в справочнике
    Private Function CF_Exists(CF_Name As String, CF_Ds As SvcCustomFields.CustomFieldDataSet) As Boolean
        CF_Exists = False
        ' Returns True on the first row whose name matches. An empty data set returns False.
        For Each row As SvcCustomFields.CustomFieldDataSet.CustomFieldsRow In CF_Ds.CustomFields.Rows
            If row.MD_PROP_NAME = CF_Name Then
                CF_Exists = True
                Exit For
            End If
        Next
    End Function

    ' Задаём параметры фильтра
    Private Function GetCF_Filter() As Microsoft.Office.Project.Server.Library.Filter
        ' The empty data set is used only for its table and column names, so the filter follows
        ' the generated schema.
        Dim ds As New SvcCustomFields.CustomFieldDataSet
        Dim filter As New Microsoft.Office.Project.Server.Library.Filter With {
            .FilterTableName = ds.CustomFields.TableName
        }
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_PROP_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_PROP_NAMEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_PROP_CHECKOUTBYColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_LOOKUP_TABLE_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_PROP_IDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_PROP_TYPE_ENUMColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_AGGREGATION_TYPE_ENUMColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_ENT_TYPE_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_PROP_IS_REQUIREDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ds.CustomFields.TableName, ds.CustomFields.MD_PROP_IS_LEAF_NODE_ONLYColumn.ColumnName))
        Return filter
    End Function

    'требуется для создания полей на серверной стороне
    Public Shared Function GetBinding(pj As MSProject.Project) As Channels.Binding
        ' bind is declared without a type, so the member accesses below are resolved at run time.
        ' A misspelt member shows up only when this code runs.
        Dim bind

        ' ToLower makes the scheme check case-insensitive. https gets Transport security; any
        ' other URL sends credentials over plain HTTP with TransportCredentialOnly.
        If pj.ServerURL.ToLower.StartsWith("https") Then
            bind = New BasicHttpBinding(BasicHttpSecurityMode.Transport)
        Else
            'Using Transport Security with Windows Integrated Authentication
            bind = New BasicHttpBinding(BasicHttpSecurityMode.TransportCredentialOnly)
        End If

        bind.Name = "basicHttpConf"
        ' With TimeSpan.MaxValue a send never times out, and a call waits as long as the server
        ' takes.
        bind.SendTimeout = System.TimeSpan.MaxValue
        ' MAXSIZE is 500,000,000 bytes, about 477 MB. That is below Int32.MaxValue
        ' (2,147,483,647), so it fits both this property and the reader quota.
        bind.MaxReceivedMessageSize = MAXSIZE
        bind.ReaderQuotas.MaxNameTableCharCount = MAXSIZE
        bind.MessageEncoding = WSMessageEncoding.Text
        ' NTLM is used in both security modes. In the non-https case the NTLM handshake travels
        ' over plain HTTP.
        bind.Security.Transport.ClientCredentialType = HttpClientCredentialType.Ntlm
        Return bind
    End Function
#End Region
#End Region
End Class
