' Reads one named exchange schema from the ExcelSchemas XML configuration into the public fields
' of an ExchangeSchema instance. Exists only checks whether a Schema element with the given ID is
' present. Load finds that element and its Task entity, then copies fields, resource columns,
' filter, templates, scenario, time-scaled data, report, design and finance settings into fields
' and nested option classes, and finally raises OnLoad. XPathLiteral quotes the schema ID for both
' lookups, and GetTemplateRelatedPath resolves template paths against SM.SchemaTemplateFolder.
' ContrastColor is a standalone helper that picks black or white text for a configured color.
Imports System.IO
Imports System.Xml


''' <summary>
''' An instance holds the result of Load. Load only assigns a member when its element or attribute
''' is present, so loading a second schema into the same instance keeps values from the first
''' wherever the second is silent.
''' </summary>
Public Class ExchangeSchema
    ''' <summary>
    ''' Raised as the very last step of Load, so handlers see every field already filled; any
    ''' exception earlier in Load means it is not raised.
    ''' </summary>
    Public Event OnLoad()
    Public _name As String = ""
    ''' <summary>
    ''' Set by Load to the field whose trimmed cfName equals the sync code; that field is kept out
    ''' of Fields, and this stays Nothing when no field matches.
    ''' </summary>
    Public SyncCodeField As FieldDesc
    Public Fields As List(Of FieldDesc)
    ''' <summary>
    ''' Nothing unless the Task entity has a ResourceColumns element.
    ''' </summary>
    Public ResourceColumns As ResColumns
    Public ReadOnly Property Name As String
        Get
            Return _name
        End Get
    End Property
    ''' <summary>
    ''' Loads the configuration file on every call and returns False both when the file is absent
    ''' and when no Schema carries the ID.
    ''' </summary>
    Public Shared Function Exists(schemaName As String) As Boolean
        Dim schemas = SM.ExcelSchemasPath
        If ConfigManager.IsFileExist(schemas, "ExcelSchemas") Then
            Dim docSchema As New System.Xml.XmlDocument
            ConfigManager.LoadXmlDoc(schemas, "ExcelSchemas", docSchema)
            ' XPathLiteral keeps an ID that contains quotes from breaking the predicate, so this
            ' lookup and the one in Load match the same way.
            Return docSchema.DocumentElement.SelectSingleNode($"Schema[@ID={XPathLiteral(schemaName)}]") IsNot Nothing
        End If
        Return False
    End Function
    ''' <summary>
    ''' The Schema element with this ID and its Entity of type Task must both exist; otherwise the
    ''' chained SelectSingleNode calls below dereference Nothing and throw, and Exists can be
    ''' checked first to avoid that.
    ''' </summary>
    Public Sub Load(schemaName As String)
        _name = schemaName
        Dim schemas = SM.ExcelSchemasPath
        If ConfigManager.IsFileExist(schemas, "ExcelSchemas") Then
            ConfigManager.LoadXmlDoc(schemas, "ExcelSchemas", _xSchema)
        Else
            ' With no configuration file the document is only an empty root, so the lookup that
            ' follows finds no schema and throws.
            _xSchema.LoadXml("<Schemas></Schemas>")
        End If
        Dim xEntityTask As System.Xml.XmlNode = _xSchema.DocumentElement.SelectSingleNode($"Schema[@ID={XPathLiteral(schemaName)}]").SelectSingleNode("Entity[@type='Task']")
        Dim xFields As System.Xml.XmlNode = xEntityTask.SelectSingleNode("Fields")
        ' Defaults to "Unique ID" and is replaced only by a non-empty SyncCode text; an empty
        ' SyncCode element keeps the default.
        Dim syncCode As String = "Unique ID"
        Dim xSynchronization As System.Xml.XmlNode = xEntityTask.SelectSingleNode("Synchronization")
        If xSynchronization IsNot Nothing Then
            Dim xSyncCode As XmlNode = xSynchronization.SelectSingleNode("SyncCode")
            If xSyncCode IsNot Nothing Then
                If xSyncCode.InnerText <> "" Then syncCode = xSyncCode.InnerText
            End If
        End If

        ' A Fields element with no children leaves Fields untouched, so on a fresh instance it
        ' stays Nothing.
        If xFields.ChildNodes.Count > 0 Then
            Fields = New List(Of FieldDesc)
            For Each xField As XmlNode In xFields.ChildNodes
                Dim newField As FieldDesc = New FieldDesc
                ' cfName, name, toLoad, style, type and SummaryRows are read without a Nothing
                ' check, so a field element missing any of them throws; Formula, Accumulative,
                ' Replicate and Distribution are optional.
                Dim fieldName As String = xField.Attributes("cfName").Value.Trim()
                newField.Name = fieldName
                newField.Header = xField.Attributes("name").Value
                newField.ToLoad = xField.Attributes("toLoad").Value
                newField.Style = xField.Attributes("style").Value
                newField.DataType = xField.Attributes("type").Value
                newField.SummaryRows = xField.Attributes("SummaryRows").Value

                If xField.Attributes("Formula") IsNot Nothing Then
                    newField.Formula = xField.Attributes("Formula").Value
                End If

                If xField.Attributes("Accumulative") IsNot Nothing Then
                    newField.Accumulative = xField.Attributes("Accumulative").Value
                Else
                    newField.Accumulative = False
                End If

                If xField.Attributes("Replicate") IsNot Nothing Then
                    newField.Replicate = xField.Attributes("Replicate").Value
                Else
                    newField.Replicate = False
                End If

                If xField.Attributes("Distribution") IsNot Nothing Then
                    newField.Distribution = xField.Attributes("Distribution").Value
                Else
                    ' Without an explicit Distribution attribute the value is 0 when
                    ' TypeDistribution.CheckDistribution accepts the field name, otherwise 2.
                    newField.Distribution = IIf(TypeDistribution.CheckDistribution(fieldName), 0, 2)
                End If

                ' The comparison uses the trimmed cfName, so a cfName of " Unique ID " still
                ' becomes the sync field under the default sync code.
                If fieldName = syncCode Then
                    SyncCodeField = newField
                Else
                    Fields.Add(newField)
                End If

            Next
            ' If the only field was the sync field, the list ends up empty and is replaced by
            ' Nothing, so callers test Fields for Nothing rather than for zero items.
            If Fields.Count = 0 Then Fields = Nothing
        End If
        '----------------------------------------------ЭКСПОРТ РЕСУРСОВ
        Dim xResourceColumns = xEntityTask.SelectSingleNode("ResourceColumns")
        If xResourceColumns IsNot Nothing Then
            Dim resColumns = New ResColumns()
            ' HeaderType is required. Its text goes through Visual Basic's implicit conversion to
            ' the enum, which goes through the enum's underlying number, so a value of "1" yields
            ' ResCode.
            resColumns.HeaderType = xResourceColumns.Attributes("HeaderType").Value
            If xResourceColumns.Attributes("AssignmentField") IsNot Nothing Then resColumns.FieldType = xResourceColumns.Attributes("AssignmentField").Value
            If xResourceColumns.Attributes("ResGroup") IsNot Nothing Then resColumns.ResGroup = xResourceColumns.Attributes("ResGroup").Value
            ' The column count is taken only when the text is numeric; otherwise the default of 10
            ' in ResColumns stays.
            If xResourceColumns.Attributes("NumOfNewAssnColumns") IsNot Nothing AndAlso IsNumeric(xResourceColumns.Attributes("NumOfNewAssnColumns").InnerText) Then resColumns.NumOfNewAssignColumns = xResourceColumns.Attributes("NumOfNewAssnColumns").InnerText

            Dim attr = xResourceColumns.Attributes("DuringPeriodEntire")
            If attr IsNot Nothing Then
                resColumns.DuringPeriodEntire = attr.InnerText
            Else
                ' The ResColumns field default is False, but a ResourceColumns element without
                ' this attribute yields True.
                resColumns.DuringPeriodEntire = True
            End If

            Dim xResFilter = xEntityTask.SelectSingleNode("ResFilter")
            ' The resource filter name comes from a separate ResFilter element that is a sibling
            ' of ResourceColumns. It is read only when ResourceColumns exists.
            If xResFilter IsNot Nothing Then resColumns.Filter = xResFilter.Attributes("name").Value

            ResourceColumns = resColumns
        End If
        '----------------------------------------------ФИЛЬТР
        Dim xFilter As System.Xml.XmlNode = xEntityTask.SelectSingleNode("Filter")
        If xFilter IsNot Nothing Then
            UseTaskFilter = True
            TaskFilterName = xFilter.Attributes("name").Value
            ' Choosing the filter whose name equals the resource string TRM_FILTER_ALLTASKS is
            ' stored as an empty name while UseTaskFilter stays True.
            If TaskFilterName = My.Resources.ApplicationDependentStrings.TRM_FILTER_ALLTASKS Then TaskFilterName = ""
        End If
        '----------------------------------------------ШАБЛОН
        Dim xTemplate As System.Xml.XmlNode = xEntityTask.SelectSingleNode("Template")
        If xTemplate IsNot Nothing Then
            If xTemplate.Attributes("useTemplate") IsNot Nothing Then
                UseTemplate = xTemplate.Attributes("useTemplate").Value
            Else
                ' A Template element without useTemplate turns the template on.
                UseTemplate = True
            End If
            ' The stored path is always rebuilt under the current template folder. With folder
            ' C:\T and path C:\T\a.xlsx this gives C:\T\a.xlsx, but if the file is gone
            ' GetTemplateRelatedPath returns empty and the result is C:\T\ with only a trailing
            ' separator.
            TemplatePath = String.Format("{0}\{1}", SM.SchemaTemplateFolder, GetTemplateRelatedPath(xTemplate.Attributes("path").Value))
        End If

        Dim xTemplatePWBI = xEntityTask.SelectSingleNode("TemplatePWBI")
        If (xTemplatePWBI IsNot Nothing) Then
            If xTemplatePWBI.Attributes("useTemplatePWBI") IsNot Nothing Then
                UseTemplatePWBI = xTemplatePWBI.Attributes("useTemplatePWBI").Value
            Else
                UseTemplatePWBI = True
            End If
            ' Built the same way as TemplatePath, including the trailing separator when the file
            ' does not exist.
            TemplatePathPWBI = String.Format("{0}\{1}", SM.SchemaTemplateFolder, GetTemplateRelatedPath(xTemplatePWBI.Attributes("path").Value))
        End If

        '----------------------------------------------ВЫГРУЗКА РЕСУРСОВ
        Dim xResourceReport As System.Xml.XmlNode = xEntityTask.SelectSingleNode("ResourceReport")
        If xResourceReport IsNot Nothing Then
            Dim resRep As New ResourceReport
            ' ResourceReport, GroupReport, DetalizationRequest and FullForm are checked in this
            ' order and each overwrites ExchangeScenario, so when several are present the last one
            ' found wins, with FullForm taking precedence.
            ExchangeScenario = resRep
            Dim xSelect As System.Xml.XmlNode = xResourceReport.SelectSingleNode("Select")
            If xSelect IsNot Nothing Then
                resRep.UseResSelect = True
                For Each xRes As System.Xml.XmlNode In xSelect.ChildNodes
                    Dim resName = xRes.Attributes("Name").InnerText
                    Dim resUID = xRes.Attributes("UID").InnerText
                    Dim entry = New DictionaryEntry(resUID, resName)
                    ' ResSelect has Integer keys, so each UID text is converted late-bound and
                    ' must be numeric. For a repeated UID the first entry's name is kept.
                    If Not resRep.ResSelect.ContainsKey(entry.Key) Then resRep.ResSelect.Add(entry.Key, entry.Value)
                Next
            End If
        End If
        '-----------------------------------------------ОТЧЕТ ПО ГРУППАМ
        Dim xGroupReport As System.Xml.XmlNode = xEntityTask.SelectSingleNode("GroupReport")
        If xGroupReport IsNot Nothing Then
            Dim grpRep As New GroupReport
            ExchangeScenario = grpRep
            Dim xField As System.Xml.XmlNode = xGroupReport.SelectSingleNode("Field")
            If xField IsNot Nothing Then
                grpRep.FieldName = xField.Attributes("Name").InnerText
            End If
        End If
        '-----------------------------------------------ЗАПРОС НА ДЕТАЛИЗАЦИЮ
        Dim xDetalizationRequest As System.Xml.XmlNode = xEntityTask.SelectSingleNode("DetalizationRequest")
        If xDetalizationRequest IsNot Nothing Then
            Dim detRequest As New DetRequest
            Dim xField As System.Xml.XmlNode = xDetalizationRequest.SelectSingleNode("Field")
            If xField IsNot Nothing Then
                detRequest.FieldName = xField.Attributes("Name").InnerText
            End If
            ExchangeScenario = detRequest
        End If
        '------------------------------------------------------------------------------------Только форма
        Dim xOnlyForm As System.Xml.XmlElement = xEntityTask.SelectSingleNode("FullForm")
        ' FullForm carries no settings; only the element's presence matters.
        If xOnlyForm IsNot Nothing Then Dim fullForm As New FullForm : ExchangeScenario = fullForm
        '------------------------------------------------------------------------------------МАССОВАЯ ВЫГРУЗКА
        Dim xBulkExport As System.Xml.XmlNode = xEntityTask.SelectSingleNode("BulkExport")
        If xBulkExport IsNot Nothing Then
            UseBulkExport = New BulkExport()
            Dim xByRequest As System.Xml.XmlNode = xBulkExport.SelectSingleNode("ByRequest")
            ' Type stays Nothing unless a ByRequest child exists; here it is never set to
            ' OnSchedule.
            If xByRequest IsNot Nothing Then UseBulkExport.Type = BulkExport.ByRequest
        End If
        '------------------------------------------------------------------------------------РАЗДЕЛЕНИЕ ПО СТРУКТУРЕ ПРОЕКТА
        Dim xByWBSOptions As System.Xml.XmlNode = xEntityTask.SelectSingleNode("ByWBSOptions")
        If xByWBSOptions IsNot Nothing Then
            ByWBS = New ByWBSOptions()
            Dim xFormNameFormula As XmlNode = xByWBSOptions.SelectSingleNode("FormNameFormula")
            If xFormNameFormula IsNot Nothing Then ByWBS.FormNameFormula = xFormNameFormula.InnerText
            ' Both flags are switched on by the mere presence of an empty child element, not by
            ' its text.
            If xByWBSOptions.SelectSingleNode("DontPublishCompleated") IsNot Nothing Then ByWBS.DontPublishCompleated = True
            If xByWBSOptions.SelectSingleNode("PublishNewOnly") IsNot Nothing Then ByWBS.PublishNewOnly = True
        End If
        '-------------------------------------------------------------------------------------
        Dim xSubfolder = xEntityTask.SelectSingleNode("Subfolder")
        If xSubfolder IsNot Nothing Then SubfolderName = xSubfolder.InnerText
        Dim xProject = xEntityTask.SelectSingleNode("Project")
        If xProject IsNot Nothing Then
            Dim xProjectName = xProject.SelectSingleNode("Name")
            If xProjectName IsNot Nothing Then BindToProject = xProjectName.InnerText
        End If
        Dim xBootPriority = xEntityTask.SelectSingleNode("BootPriority")
        ' LoadPriority keeps its default of 500 unless BootPriority holds numeric text.
        If xBootPriority IsNot Nothing AndAlso IsNumeric(xBootPriority.InnerText) Then LoadPriority = xBootPriority.InnerText
        Dim xMoveToArchive = xEntityTask.SelectSingleNode("MoveToArchive")
        If xMoveToArchive IsNot Nothing Then MoveToArchive = xMoveToArchive.InnerText
        '------------------------------------------------------------------------------------
        If xEntityTask.SelectSingleNode("DisablePreview") IsNot Nothing Then DisablePreview = True

        Dim xFormat As System.Xml.XmlNode = xEntityTask.SelectSingleNode("FileFormat")
        If xFormat IsNot Nothing Then
            Dim type As System.Xml.XmlAttribute = xFormat.Attributes("Type")
            If type IsNot Nothing Then
                FileFormat = type.InnerText
                ' CloudsCompatibility is read only for the OpenXml format type; for any other type
                ' it keeps its previous value.
                If FileFormat = "OpenXml" Then
                    Dim xCloudsCompatibility As XmlNode = xFormat.SelectSingleNode("CloudsCompatibility")
                    If xCloudsCompatibility IsNot Nothing Then CloudsCompatibility = xCloudsCompatibility.InnerText
                End If
            End If
        End If
        Dim xDescription = xEntityTask.SelectSingleNode("Description")
        If xDescription IsNot Nothing Then Description = xDescription.InnerText
        '-------------------------------------------------------------------------------------------------------ОПЦИИ
        Dim xOptions As System.Xml.XmlNode = xEntityTask.SelectSingleNode("Options")
        If xOptions IsNot Nothing Then
            Dim xShowGant As System.Xml.XmlNode = xOptions.SelectSingleNode("ShowGant")
            If xShowGant IsNot Nothing Then ShowGant = xShowGant.InnerText
        End If
        '-------------------------------------------------------------------------------------------------------ТАЙМЛАЙН ДАННЫЕ
        Dim xTimeScaledData As System.Xml.XmlNode = xEntityTask.SelectSingleNode("TSData")
        If xTimeScaledData IsNot Nothing Then
            TimescaledDataPart = New TimeScaledData

            Dim xShowTSData As System.Xml.XmlNode = xTimeScaledData.SelectSingleNode("ShowTSData")
            ' ShowPlan is tied to ShowTsd here; no separate element sets it in Load.
            If xShowTSData IsNot Nothing Then TimescaledDataPart.ShowTsd = xShowTSData.InnerText : TimescaledDataPart.ShowPlan = TimescaledDataPart.ShowTsd
            Dim xPlanDataType As System.Xml.XmlNode = xTimeScaledData.SelectSingleNode("PlanDataType")
            If xPlanDataType IsNot Nothing Then TimescaledDataPart.PlanDataType = xPlanDataType.InnerText
            Dim xPeriod As System.Xml.XmlNode = xTimeScaledData.SelectSingleNode("Period")
            If xPeriod IsNot Nothing Then
                TimescaledDataPart.PerType = xPeriod.Attributes("Type").InnerText
                ' Only the Custom period reads Start and Finish, which must then both be present
                ' and convertible to dates; Entire and Current leave CustomPerStart at MinValue
                ' and CustomPerFinish at MaxValue.
                Select Case TimescaledDataPart.PerType
                    Case ExportPeriodTypeEntire
                    Case ExportPeriodTypeCustom
                        TimescaledDataPart.CustomPerStart = xPeriod.Attributes("Start").InnerText
                        TimescaledDataPart.CustomPerFinish = xPeriod.Attributes("Finish").InnerText
                    Case ExportPeriodTypeCurrent
                End Select
                ' Dimension is optional and read for every period type.
                Dim dimension = xPeriod.Attributes("Dimension")
                If dimension IsNot Nothing Then TimescaledDataPart.PerDimension = dimension.InnerText
            End If
            Dim xShowFact As XmlNode = xTimeScaledData.SelectSingleNode("ShowFact")
            If xShowFact IsNot Nothing Then TimescaledDataPart.ShowFact = xShowFact.InnerText
            Dim xShowDeviation As XmlNode = xTimeScaledData.SelectSingleNode("ShowDeviation")
            If xShowDeviation IsNot Nothing Then TimescaledDataPart.ShowDeviation = xShowDeviation.InnerText
            Dim xShowComment As XmlNode = xTimeScaledData.SelectSingleNode("ShowComment")
            If xShowComment IsNot Nothing Then TimescaledDataPart.ShowComment = xShowComment.InnerText
            Dim xShowTurnover As XmlNode = xTimeScaledData.SelectSingleNode("ShowTurnover")
            If xShowTurnover IsNot Nothing Then TimescaledDataPart.ShowTurnover = xShowTurnover.InnerText
            Dim xShowBalance As XmlNode = xTimeScaledData.SelectSingleNode("ShowBalance")
            If xShowBalance IsNot Nothing Then TimescaledDataPart.ShowBalance = xShowBalance.InnerText
            Dim xShowTaskCompletionStatus As XmlNode = xTimeScaledData.SelectSingleNode("ShowTaskCompletionStatus")
            If xShowTaskCompletionStatus IsNot Nothing Then TimescaledDataPart.ShowTaskCompletionStatus = xShowTaskCompletionStatus.InnerText
            Dim xShowRemainWork As XmlNode = xTimeScaledData.SelectSingleNode("ShowRemainWork")
            If xShowRemainWork IsNot Nothing Then TimescaledDataPart.ShowRemainWork = xShowRemainWork.InnerText
            ' Name and UID are both required once a Resource element exists, and UID must convert
            ' to an Integer; without the element ResUid stays -1.
            Dim xResource As XmlNode = xTimeScaledData.SelectSingleNode("Resource")
            If xResource IsNot Nothing Then
                TimescaledDataPart.ResName = xResource.Attributes("Name").InnerText
                TimescaledDataPart.ResUid = xResource.Attributes("UID").InnerText
            End If
            Dim xResGroup As XmlNode = xTimeScaledData.SelectSingleNode("ResGroup")
            If xResGroup IsNot Nothing Then TimescaledDataPart.ResGroupName = xResGroup.Attributes("Name").InnerText
            Dim xUseIncomeRes As XmlNode = xTimeScaledData.SelectSingleNode("UseIncomeRes")
            If xUseIncomeRes IsNot Nothing Then
                Dim xIncomeResGroup As XmlNode = xUseIncomeRes.SelectSingleNode("ResGroup")
                If xIncomeResGroup IsNot Nothing Then TimescaledDataPart.IncomeGroupName = xIncomeResGroup.Attributes("Name").InnerText
            End If
        End If
        Dim xIsReport As XmlNode = xEntityTask.SelectSingleNode("IsReport")
        If xIsReport IsNot Nothing Then
            IsReport = True
            Dim lvlHierarchy = xIsReport.Attributes("LevelHierarchy")
            ' These three attributes write into TimescaledDataPart, which exists only when a
            ' TSData element was read above, so using them without TSData throws.
            If lvlHierarchy IsNot Nothing Then TimescaledDataPart.LevelHierarchy = lvlHierarchy.InnerText
            Dim numberTask = xIsReport.Attributes("AddNumberTask")
            If numberTask IsNot Nothing Then TimescaledDataPart.AddNumberTask = numberTask.InnerText
            Dim xAddResField = xIsReport.Attributes("AddResField")
            If xAddResField IsNot Nothing Then TimescaledDataPart.AddResField = xAddResField.InnerText
            Dim xForVisualTables = xIsReport.Attributes("ForVisualTables")
            If xForVisualTables IsNot Nothing Then ForVisualTables = xForVisualTables.InnerText
            Dim xReportType = xIsReport.Attributes("ReportType")
            If xReportType IsNot Nothing Then ReportType = xReportType.InnerText
        End If
        Dim xDesign As XmlNode = xEntityTask.SelectSingleNode("Design")
        ' Each color attribute overrides its default only when present; the text is stored as
        ' given, without validation.
        If xDesign IsNot Nothing Then
            Dim xColorSumTask = xDesign.Attributes("ColorSumTask")
            If xColorSumTask IsNot Nothing Then ColorSumTask = xColorSumTask.InnerText
            Dim xColorExcludedDay = xDesign.Attributes("ColorExcludedDay")
            If xColorExcludedDay IsNot Nothing Then ColorExcludedDay = xColorExcludedDay.InnerText
            Dim xColorFactField = xDesign.Attributes("ColorFactField")
            If xColorFactField IsNot Nothing Then ColorFactField = xColorFactField.InnerText
            Dim xColorOtherField = xDesign.Attributes("ColorOtherField")
            If xColorOtherField IsNot Nothing Then ColorOtherField = xColorOtherField.InnerText
            Dim xColorResourceFact = xDesign.Attributes("ColorResourceFact")
            If xColorResourceFact IsNot Nothing Then ColorResourceFact = xColorResourceFact.InnerText
        End If

        Dim xFinance As System.Xml.XmlNode = xEntityTask.SelectSingleNode("Finance")
        If xFinance IsNot Nothing Then
            FinancePart = New Finance

            Dim xShow As System.Xml.XmlNode = xFinance.SelectSingleNode("Show")
            If xShow IsNot Nothing Then FinancePart.Show = xShow.InnerText

            Dim xDiscountRate As System.Xml.XmlNode = xFinance.SelectSingleNode("DiscountRate")
            ' A non-numeric DiscountRate is ignored, leaving the Double at 0.
            If xDiscountRate IsNot Nothing AndAlso IsNumeric(xDiscountRate.InnerText) Then FinancePart.DiscountRate = xDiscountRate.InnerText
        End If

        Dim xDetalisation As XmlNode = xEntityTask.SelectSingleNode("Detalisation")
        If xDetalisation IsNot Nothing Then
            DetalisationPart = New Detalisation
            Dim xShow As XmlNode = xDetalisation.SelectSingleNode("Show")
            If xShow IsNot Nothing Then DetalisationPart.Show = xShow.InnerText
            Dim xType As XmlNode = xDetalisation.SelectSingleNode("Type")
            If xType IsNot Nothing Then DetalisationPart.Type = xType.InnerText
            Dim xSize As XmlNode = xDetalisation.SelectSingleNode("Size")
            ' Size is taken only for numeric text; otherwise it stays 0.
            If xSize IsNot Nothing AndAlso IsNumeric(xSize.InnerText) Then DetalisationPart.Size = xSize.InnerText
        End If
        RaiseEvent OnLoad()
    End Sub
    ''' <summary>
    ''' A DataTable named "Fields" with five untyped columns whose names are the constants below, so
    ''' rows can be addressed by those constants.
    ''' </summary>
    Public Class FieldsTable
        Inherits DataTable
        Public Shadows Const Cfname = "cfName"
        Public Const name = "name"
        Public Const ToLoad = "toLoad"
        Public Const Summary = "summaryRows"
        Public Const Order = "order"
        Public Sub New()
            MyBase.New("Fields")
            Me.Columns.Add(Cfname)
            Me.Columns.Add(name)
            Me.Columns.Add(ToLoad)
            Me.Columns.Add(Summary)
            Me.Columns.Add(Order)
        End Sub
    End Class
    ''' <summary>
    ''' Defaults used when the ResourceColumns element omits an attribute: header by resource name,
    ''' Work field, ten new assignment columns, no filter.
    ''' </summary>
    Public Class ResColumns
        Public HeaderType As ResColumnHeaderTypes = ResColumnHeaderTypes.ResName
        Public FieldType As ResColumnFieldTypes = ResColumnFieldTypes.Work
        Public ResGroup As String = Nothing
        Public NumOfNewAssignColumns As Decimal = 10
        Public Filter As String = ""
        Public DuringPeriodEntire As Boolean = False
    End Class
    Public Enum ResColumnHeaderTypes
        ResName
        ResCode
    End Enum
    Public Enum ResColumnFieldTypes
        PercentWorkComplete
        Work
        ActualWork
    End Enum
    Public Class GroupReport
        Inherits Scenario
        Public FieldName As String = ""
    End Class
    Public Class DetRequest
        Inherits Scenario
        Public FieldName As String = ""
    End Class
    Public Class FullForm
        Inherits Scenario
    End Class
    Public Class SumTaskExport
        Inherits Scenario
        Public SpvFieldName As String = ""
    End Class
    Public Class BulkExport
        Public Const ByRequest = "ByRequest"
        Public Const OnSchedule = "OnSchedule"
        Public Type As String
    End Class
    Public Class ByWBSOptions
        Public FormNameFormula As String = String.Empty
        Public DontPublishCompleated As Boolean = False
        Public PublishNewOnly As Boolean = False
    End Class
    ''' <summary>
    ''' Every flag defaults to False and the IDs to -1, so an absent TSData child means that part is
    ''' not shown or not chosen.
    ''' </summary>
    Public Class TimeScaledData
        Public ShowTsd As Boolean = False
        Public ShowPlan As Boolean = False
        Public ShowFact As Boolean = False
        Public ShowDeviation As Boolean = False
        Public ShowComment As Boolean = False
        Public ShowTurnover As Boolean = False
        Public ShowBalance As Boolean = False
        Public ShowTaskCompletionStatus As Boolean = False
        Public ShowRemainWork As Boolean = False
        Public ResName As String = ""
        Public ResUid As Integer = -1
        Public ResGroupName As String = ""
        Public IncomeResName As String = ""
        Public IncomeGroupName As String = ""
        Public PlanDataType As Integer = -1
        Public CustomPerStart As DateTime = DateTime.MinValue
        Public CustomPerFinish As DateTime = DateTime.MaxValue
        Public PerType As String = ""
        Public PerDimension As String = ""
        Public LevelHierarchy As Integer = 0
        Public AddNumberTask As Boolean = False
        Public AddResField As Boolean = False
    End Class
    Public Class Finance
        Public Show As Boolean = False
        Public DiscountRate As Double
    End Class
    Public Class Detalisation
        Public Show As Boolean = False
        Public Type As String = ""
        Public Size As Integer = 0
    End Class
    ''' <summary>
    ''' Weights the red, green and blue channels by 0.299, 0.587 and 0.114, scales the result to 0
    ''' to 1, and returns white text when the weighted value is at most 0.5, otherwise black; a
    ''' string ColorTranslator cannot parse is swallowed and yields black.
    ''' </summary>
    Public Shared Function ContrastColor(colorStr As String) As String
        Dim colorContrast As String = "#000000"
        Try
            Dim selColor As Color = ColorTranslator.FromHtml(colorStr)
            Dim r = selColor.R
            Dim g = selColor.G
            Dim b = selColor.B
            ' For "#3366FF": (0.299*51 + 0.587*102 + 0.114*255)/255 = 104.193/255 ≈ 0.409, and 1 -
            ' 0.409 ≥ 0.5 gives "#ffffff". For "#969696": 150/255 ≈ 0.588, and 1 - 0.588 < 0.5
            ' gives "#000000".
            Dim avgColor As Double = (0.299 * r + 0.587 * g + 0.114 * b) / 255
            If (1 - avgColor) >= 0.5 Then
                colorContrast = "#ffffff"
            Else
                colorContrast = "#000000"
            End If
        Catch ex As Exception
        End Try
        Return colorContrast
    End Function
    ''' <summary>
    ''' A schema name as an XPath string literal, so a name with an apostrophe finds its schema.
    ''' </summary>
    Friend Shared Function XPathLiteral(ByVal value As String) As String
        ' Nothing is treated as an empty name.
        value = If(value, String.Empty)
        If Not value.Contains("'") Then Return "'" & value & "'"
        ' A name with an apostrophe but no double quote is wrapped in double quotes instead.
        If Not value.Contains("""") Then Return """" & value & """"
        ' With both kinds of quote, each apostrophe is split out as a separate "'" argument: a'b"c
        ' becomes concat('a',"'",'b"c').
        Return "concat('" & value.Replace("'", "',""'"",'") & "')"
    End Function
    ''' <summary>
    ''' Set to True by a Filter element even when its name is stored as empty.
    ''' </summary>
    Public UseTaskFilter As Boolean = False
    Public TaskFilterName As String = ""
    ''' <summary>
    ''' Holds whichever scenario Load assigned last, or Nothing when the entity has none of the
    ''' scenario elements.
    ''' </summary>
    Public ExchangeScenario As Scenario
    Public BindToProject As String = "" 'Связан ли с конкретным проектом
    Public DisablePreview As Boolean = False
    Public FileFormat As String = ""
    Public CloudsCompatibility As Boolean = False
    Public Description As String = ""
    Public ShowGant As Boolean = False
    Public UseBulkExport As BulkExport
    Public ByWBS As ByWBSOptions
    Public TimescaledDataPart As TimeScaledData
    Public FinancePart As Finance
    Public DetalisationPart As Detalisation
    Public UseTemplate As Boolean = False
    Public TemplatePath As String = ""
    Public UseTemplatePWBI As Boolean = False
    Public TemplatePathPWBI As String = ""
    Public SubfolderName As String = ""
    Public LoadPriority As Integer = 500
    Public IsReport As Boolean = False
    Public ForVisualTables As Boolean = False
    ''' <summary>
    ''' Replaced by the ReportType attribute of IsReport when present.
    ''' </summary>
    Public ReportType As String = ReportTypeStruc.Task
    Public MoveToArchive As Boolean = False
    ''' <summary>
    ''' Default colors; Load replaces each one only when the Design element has the matching
    ''' attribute.
    ''' </summary>
    Public ColorSumTask As String = "#000000"
    Public ColorFactField As String = "#3366FF"
    Public ColorOtherField As String = "#969696"
    Public ColorResourceFact As String = "#3366FF"
    Public ColorExcludedDay As String = "#0000E9"
    ''' <summary>
    ''' Values compared with the Period Type attribute; only Custom makes Load read explicit start
    ''' and finish dates.
    ''' </summary>
    Public Const ExportPeriodTypeEntire = "Entire"
    Public Const ExportPeriodTypeCurrent = "Current"
    Public Const ExportPeriodTypeCustom = "Custom"
    ''' <summary>
    ''' Common base so ExchangeScenario can hold any of the report and form variants.
    ''' </summary>
    Public MustInherit Class Scenario
    End Class
    Public Class GeneralReport
        Inherits Scenario
    End Class
    Public Class BackToFileFromInbox
        Inherits Scenario
        Public Props As ExchangeFormProps
    End Class
    ''' <summary>
    ''' Turns an absolute path inside SM.SchemaTemplateFolder into a path relative to it, and
    ''' returns an empty string when the file does not exist under that folder.
    ''' </summary>
    Public Shared Function GetTemplateRelatedPath(Path As String) As String
        Dim result = Path
        If Path.StartsWith(SM.SchemaTemplateFolder, StringComparison.OrdinalIgnoreCase) Then
            ' The +1 skips the separator: with folder C:\T, "C:\T\sub\a.xlsx" becomes
            ' "sub\a.xlsx". A path equal to the folder itself has nothing after it, and Substring
            ' then throws.
            result = Path.Substring(SM.SchemaTemplateFolder.Length + 1)
        End If

        Dim resultExist = String.Format("{0}\{1}", SM.SchemaTemplateFolder, result)
        ' Existence is checked under the current template folder even for a path that did not
        ' start with it, so a relative path such as "a.xlsx" is kept only if C:\T\a.xlsx exists.
        If System.IO.File.Exists(resultExist) Then
            Return result
        Else
            Return String.Empty
        End If
    End Function
    Public Class ResourceReport
        Inherits Scenario
        Public UseResSelect As Boolean = False
        ''' <summary>
        ''' Maps resource UID to name. It is filled only from the ResourceReport Select list, with
        ''' the first name kept for a repeated UID.
        ''' </summary>
        Public ResSelect As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)
    End Class
    ''' <summary>
    ''' Parsed configuration kept after Load; a missing file leaves it as an empty Schemas root.
    ''' </summary>
    Private _xSchema As XmlDocument = New XmlDocument
End Class
