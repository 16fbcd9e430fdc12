' Reads and writes the norm pool (resources with their norms, and teams with members and cost
' items) as XML, and shows dialogs for choosing where to load it from or save it to. Load gets a
' document through ConfigManager and hands it to Load1, which reads the root Version attribute and
' dispatches to Loader10 or Loader11; each loader fills a fresh NormPool. Save always emits a
' version 1.1 document through Saver11, so files saved here are read back by Loader11. The 1.0
' layout keeps norms in a separate Roles section, while 1.1 nests Norm elements inside each
' Resource. Saver11 and Loader11 use invariant culture for numbers, while Saver10 and Loader10 use
' the current culture.
Imports ConstructionProject.ConstructionStages
Imports System.Globalization
Imports System.Xml
Namespace ResourceBudget
Public Class XMLNormPool
    ''' <summary>
    ''' Log message prefixes; Load appends the source name to each.
    ''' </summary>
    Private Const msgLoadingNormPool As String = "Загрузка справочника нормативов "
    Private Const msgUnableToLoadNorms = "Не удалось загрузить справочник нормативов: "
    ''' <summary>
    ''' Shows an open dialog limited to existing .xml files and seeded with the incoming fileName.
    ''' On OK the chosen path is written back through the ByRef parameter and True is returned; on
    ''' cancel fileName is left unchanged and False is returned.
    ''' </summary>
    Public Shared Function ChooseLoadPath(ByRef fileName As String) As Boolean
        Dim openDialog = New OpenFileDialog
        openDialog.Filter = "Файлы XML|*.xml"
        openDialog.DefaultExt = "xml"
        openDialog.AddExtension = True
        openDialog.CheckPathExists = True
        openDialog.CheckFileExists = True
        openDialog.Title = "Загрузка справочника нормативов"
        openDialog.Multiselect = False
        openDialog.FileName = fileName
        If openDialog.ShowDialog() = DialogResult.OK Then
            fileName = openDialog.FileName
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Picks a save target in one of two ways depending on SM.IsSettingsInWeb. In web mode the text
    ''' typed into a CofigName dialog is returned as is, with no path or extension handling.
    ''' Otherwise a save dialog supplies a full .xml path. Either way, cancelling returns False and
    ''' leaves fileName untouched.
    ''' </summary>
    Public Shared Function ChooseSavePath(ByRef fileName As String) As Boolean
        If SM.IsSettingsInWeb Then
            Dim openDialog = New CofigName
            If openDialog.ShowDialog() = DialogResult.OK Then
                fileName = openDialog.ConfigNameText.Text
                Return True
            Else
                Return False
            End If
        Else
            Dim saveDialog = New SaveFileDialog
            saveDialog.Filter = "Файлы XML|*.xml"
            saveDialog.DefaultExt = "xml"
            saveDialog.AddExtension = True
            saveDialog.CheckPathExists = True
            saveDialog.FileName = fileName
            saveDialog.Title = "Сохранение справочника нормативов"
            ' OverwritePrompt makes the user confirm replacing an existing file, which is why the
            ' code below can delete it without asking again.
            saveDialog.OverwritePrompt = True
            saveDialog.ValidateNames = True
            If saveDialog.ShowDialog = DialogResult.OK Then
                fileName = saveDialog.FileName
                ' An existing file at the chosen path is removed before the caller writes to it.
                ' Any failure to delete is swallowed, so True is still returned and the later
                ' write meets the old file.
                If IO.File.Exists(fileName) Then
                    Try
                        IO.File.Delete(fileName)
                    Catch e As Exception
                    End Try

                End If
                Return True
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Chooses the reader from the root element's Version attribute. A missing attribute counts as
    ''' "1.0". The comparison is an exact string match, so "1.0" goes to Loader10, while "1.1",
    ''' "2.0" or even "1.00" all go to Loader11. The document must have a root element, or reading
    ''' DocumentElement.Attributes throws.
    ''' </summary>
    Public Shared Function Load1(ByVal xPoolDoc As XmlDocument, ByVal logger As CalcLogger) As NormPool
        Dim version = "1.0"
        Dim attVersion = xPoolDoc.DocumentElement.Attributes("Version")
        If Not (attVersion Is Nothing) Then
            version = attVersion.Value
        End If
        If version = "1.0" Then
            Dim xLoader = New Loader10(xPoolDoc, logger)
            Return xLoader.Load()
        Else
            Dim xLoader = New Loader11(xPoolDoc, logger)
            Return xLoader.Load
        End If
    End Function

    ''' <summary>
    ''' The source is either a plain file name or, in web settings mode, an object whose name member
    ''' is read through late binding. The original object is passed unchanged to ConfigManager; the
    ''' derived string serves only for log messages and for the pool's Source.
    ''' </summary>
    Public Shared Function Load(ByVal poolFilename As Object, ByVal logger As CalcLogger) As NormPool
        Dim stringFilename As String
        If SM.IsSettingsInWeb Then
            stringFilename = CStr(poolFilename.name)
        Else
            stringFilename = CStr(poolFilename)
        End If
        ' Logged before the read, so a failing load still shows which source was attempted.
        logger.Log(msgLoadingNormPool + stringFilename, -1, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        Dim xPoolDoc As New XmlDocument()
        ' Any exception while reading the XML is logged as an error and turns into a Nothing
        ' result, so callers must check for Nothing. Format problems found later by the loaders do
        ' not give Nothing; they give an empty or partly filled pool.
        Try
            ConfigManager.LoadNormsXmlDoc(poolFilename, xPoolDoc)
        Catch ex As Exception
            logger.Log(msgUnableToLoadNorms + stringFilename, -1, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
            Return Nothing
        End Try

        Dim pool = Load1(xPoolDoc, logger)
        ' Source is set after loading and holds the display string rather than the original
        ' object.
        pool.Source = stringFilename
        Return pool
    End Function
    ''' <summary>
    ''' Writes a pool in the 1.0 layout into a given root element: a flat Resources list, a Roles
    ''' section holding each resource's norms, and Teams. Numbers are formatted with the current
    ''' culture, matching how Loader10 parses them.
    ''' </summary>
    Private Class Saver10
        Private xPoolDoc As XmlDocument
        Private xPool As XmlElement
        Private pool As NormPool
        Public Sub New(ByVal normSource As NormPool, ByVal poolDocument As XmlDocument, ByVal poolElement As XmlElement)
            pool = normSource
            xPoolDoc = poolDocument
            xPool = poolElement
        End Sub
        ''' <summary>
        ''' Writes one Resource element. The resource Code goes into the Role attribute, which is
        ''' where Loader10 reads Code back from. StandardRate uses "R" so the double round-trips
        ''' exactly.
        ''' </summary>
        Private Shared Sub saveResource(ByVal xPoolDoc As XmlDocument, ByVal xResources As XmlElement, ByVal rInfo As ResProperties)
            Dim xResource = xPoolDoc.CreateElement("Resource")
            xResources.AppendChild(xResource)
            Dim xRole = xPoolDoc.CreateAttribute("Role")
            xRole.Value = rInfo.Code
            xResource.Attributes.Append(xRole)
            Dim xName = xPoolDoc.CreateAttribute("Name")
            xName.Value = rInfo.Name
            xResource.Attributes.Append(xName)
            Dim xKind = xPoolDoc.CreateAttribute("Kind")
            xKind.Value = rInfo.Kind
            xResource.Attributes.Append(xKind)
            Dim xMaterialLabel = xPoolDoc.CreateAttribute("MaterialLabel")
            xMaterialLabel.Value = rInfo.MaterialLabel
            xResource.Attributes.Append(xMaterialLabel)
            Dim xStandardRate = xPoolDoc.CreateAttribute("StandardRate")
            xStandardRate.Value = rInfo.StandardRate.ToString("R")
            xResource.Attributes.Append(xStandardRate)
            Dim xVirtual = xPoolDoc.CreateAttribute("Virtual")
            xVirtual.Value = rInfo.Virtual.ToString()
            xResource.Attributes.Append(xVirtual)
        End Sub
        ''' <summary>
        ''' Each entry of pool.Resources contributes only its Resource properties here; its norms
        ''' are written afterwards by saveRoles.
        ''' </summary>
        Private Sub saveResources()
            Dim xResources = xPoolDoc.CreateElement("Resources")
            xPool.AppendChild(xResources)
            For Each rInfo In pool.Resources
                saveResource(xPoolDoc, xResources, rInfo.Resource)
            Next

        End Sub
        ''' <summary>
        ''' Writes one Role per entry in pool.Resources, with the resource Code as Id and its Name
        ''' as ResName. Loader10 finds the owning resource by ResName and never reads Id. Each child
        ''' Norm names the resource it consumes by ResName.
        ''' </summary>
        Private Sub saveRoles()
            Dim xRoles = xPoolDoc.CreateElement("Roles")
            xPool.AppendChild(xRoles)
            For Each rInfo In pool.Resources
                Dim xRole = xPoolDoc.CreateElement("Role")
                xRoles.AppendChild(xRole)
                Dim xId As XmlAttribute
                xId = xPoolDoc.CreateAttribute("Id")
                xId.Value = rInfo.Code
                xRole.Attributes.Append(xId)
                Dim xName = xPoolDoc.CreateAttribute("ResName")
                xName.Value = rInfo.Name
                xRole.Attributes.Append(xName)
                For Each nInfo In rInfo.Norms
                    Dim xNorm = xPoolDoc.CreateElement("Norm")
                    xRole.AppendChild(xNorm)
                    Dim xResName = xPoolDoc.CreateAttribute("ResName")
                    xResName.Value = nInfo.ResName
                    xNorm.Attributes.Append(xResName)
                    Dim xFixedExpense = xPoolDoc.CreateAttribute("FixedExpense")
                    ' Decimals use "G", which keeps the stored scale, so 12.50 is written as 12.50
                    ' and not 12.5.
                    xFixedExpense.Value = nInfo.FixedExpense.ToString("G")
                    xNorm.Attributes.Append(xFixedExpense)
                    Dim xProductivity = xPoolDoc.CreateAttribute("Productivity")
                    xProductivity.Value = nInfo.Productivity.ToString("G")
                    xNorm.Attributes.Append(xProductivity)
                    Dim xRate = xPoolDoc.CreateAttribute("Rate")
                    xRate.Value = nInfo.Rate.ToString("G")
                    xNorm.Attributes.Append(xRate)
                    Dim xQuantity = xPoolDoc.CreateAttribute("Quantity")
                    xQuantity.Value = nInfo.Quantity.ToString("D")
                    xNorm.Attributes.Append(xQuantity)
                    Dim xUtilization As XmlAttribute = xPoolDoc.CreateAttribute("Utilization")
                    xUtilization.Value = nInfo.Utilization.ToString("R")
                    xNorm.Attributes.Append(xUtilization)
                    Dim xCorrection As XmlAttribute = xPoolDoc.CreateAttribute("Correction")
                    xCorrection.Value = nInfo.Correction.ToString("R")
                    xNorm.Attributes.Append(xCorrection)
                Next
            Next

        End Sub
        ''' <summary>
        ''' Each team writes its code, its name and its own resource's StandardRate, then Member
        ''' children (resource, head count, utilization), then Item children for cost items.
        ''' Loader10 dispatches on the child element name, so the relative order of Members and
        ''' Items does not matter when reading.
        ''' </summary>
        Private Sub saveTeams()
            Dim xTeams = xPoolDoc.CreateElement("Teams")
            xPool.AppendChild(xTeams)
            For Each cr In pool.Teams
                Dim xTeam = xPoolDoc.CreateElement("Team")
                xTeams.AppendChild(xTeam)
                Dim xCode = xPoolDoc.CreateAttribute("Code")
                xCode.Value = cr.Code
                xTeam.Attributes.Append(xCode)
                Dim xName = xPoolDoc.CreateAttribute("Name")
                xName.Value = cr.Name
                xTeam.Attributes.Append(xName)
                Dim xStandardRate = xPoolDoc.CreateAttribute("StandardRate")
                xStandardRate.Value = cr.Resource.StandardRate.ToString("R")
                xTeam.Attributes.Append(xStandardRate)
                For Each tm In cr.Members
                    Dim xMember = xPoolDoc.CreateElement("Member")
                    xTeam.AppendChild(xMember)
                    Dim xResName = xPoolDoc.CreateAttribute("ResName")
                    xResName.Value = tm.ResName
                    xMember.Attributes.Append(xResName)
                    Dim xQuantity = xPoolDoc.CreateAttribute("Quantity")
                    xQuantity.Value = tm.Quantity.ToString("D")
                    xMember.Attributes.Append(xQuantity)
                    Dim xUtilization As XmlAttribute = xPoolDoc.CreateAttribute("Utilization")
                    xUtilization.Value = tm.Utilization.ToString("R")
                    xMember.Attributes.Append(xUtilization)
                Next

                For Each ci In cr.CostItems
                    Dim xItem As XmlElement = xPoolDoc.CreateElement("Item")
                    xTeam.AppendChild(xItem)
                    Dim xResName As XmlAttribute = xPoolDoc.CreateAttribute("ResName")
                    xResName.Value = ci.ResName
                    xItem.Attributes.Append(xResName)
                    Dim xFixedExpense As XmlAttribute
                    xFixedExpense = xPoolDoc.CreateAttribute("FixedExpense")
                    xFixedExpense.Value = ci.FixedExpense.ToString("G")
                    xItem.Attributes.Append(xFixedExpense)
                    Dim xRate = xPoolDoc.CreateAttribute("Rate")
                    xRate.Value = ci.Rate.ToString("G")
                    xItem.Attributes.Append(xRate)
                    Dim xUtilization As XmlAttribute = xPoolDoc.CreateAttribute("Utilization")
                    xUtilization.Value = ci.Utilization.ToString("R")
                    xItem.Attributes.Append(xUtilization)
                    Dim xCorrection As XmlAttribute = xPoolDoc.CreateAttribute("Correction")
                    xCorrection.Value = ci.Correction.ToString("R")
                    xItem.Attributes.Append(xCorrection)
                Next
            Next
        End Sub

        ''' <summary>
        ''' All three sections must be written, because Loader10 rejects a document that lacks any
        ''' of Resources, Roles or Teams.
        ''' </summary>
        Public Sub Save()
            saveResources()
            saveRoles()
            saveTeams()
        End Sub
    End Class
    ''' <summary>
    ''' Writes the 1.1 layout: each Resource element carries its norms as children, and there is no
    ''' Roles section. Every number is formatted with invariant culture, so a file written under one
    ''' regional setting reads back under another.
    ''' </summary>
    Private Class Saver11
        Private xPoolDoc As XmlDocument
        Private xPool As XmlElement
        Private pool As NormPool
        Public Sub New(ByVal normSource As NormPool, ByVal poolDocument As XmlDocument, ByVal poolElement As XmlElement)
            pool = normSource
            xPoolDoc = poolDocument
            xPool = poolElement
        End Sub
        ''' <summary>
        ''' Invariant "G" keeps the decimal's scale and always uses a dot with no group separators,
        ''' so 1234.50 becomes "1234.50".
        ''' </summary>
        Private Function decimalToString(ByVal value As [Decimal]) As String
            Return value.ToString("G", CultureInfo.InvariantCulture)
        End Function
        Private Function integerToString(ByVal value As Integer) As String
            Return value.ToString("D", CultureInfo.InvariantCulture)
        End Function
        ''' <summary>
        ''' Round-trip format, so Loader11 parses back the same double. Single values such as
        ''' Utilization and Correction are widened to Double on the way in, so 0.1 as a Single
        ''' prints with extra digits; Loader11's cast back to Single restores the original value.
        ''' </summary>
        Private Function floatToString(ByVal value As Double) As String
            Return value.ToString("R", CultureInfo.InvariantCulture)
        End Function
        ''' <summary>
        ''' One pass writes each resource's properties and, nested under it, that resource's norms.
        ''' ResRole carries nInfo.Role, but Loader11 resolves norms only by ResName and does not
        ''' read ResRole.
        ''' </summary>
        Private Sub saveResources()
            Dim xResources = xPoolDoc.CreateElement("Resources")
            xPool.AppendChild(xResources)
            For Each cr In pool.Resources
                Dim rInfo = cr.Resource
                Dim xResource = xPoolDoc.CreateElement("Resource")
                xResources.AppendChild(xResource)
                Dim xRole = xPoolDoc.CreateAttribute("Role")
                xRole.Value = rInfo.Code
                xResource.Attributes.Append(xRole)
                Dim xName = xPoolDoc.CreateAttribute("Name")
                xName.Value = rInfo.Name
                xResource.Attributes.Append(xName)
                Dim xKind = xPoolDoc.CreateAttribute("Kind")
                xKind.Value = rInfo.Kind
                xResource.Attributes.Append(xKind)
                Dim xMaterialLabel = xPoolDoc.CreateAttribute("MaterialLabel")
                xMaterialLabel.Value = rInfo.MaterialLabel
                xResource.Attributes.Append(xMaterialLabel)
                Dim xStandardRate = xPoolDoc.CreateAttribute("StandardRate")
                xStandardRate.Value = floatToString(rInfo.StandardRate)
                xResource.Attributes.Append(xStandardRate)
                Dim xVirtual = xPoolDoc.CreateAttribute("Virtual")
                xVirtual.Value = rInfo.Virtual.ToString()
                xResource.Attributes.Append(xVirtual)
                For Each nInfo In cr.Norms
                    Dim xNorm = xPoolDoc.CreateElement("Norm")
                    xResource.AppendChild(xNorm)
                    Dim xResRole = xPoolDoc.CreateAttribute("ResRole")
                    xResRole.Value = nInfo.Role
                    xNorm.Attributes.Append(xResRole)
                    Dim xResName = xPoolDoc.CreateAttribute("ResName")
                    xResName.Value = nInfo.ResName
                    xNorm.Attributes.Append(xResName)
                    Dim xFixedExpense = xPoolDoc.CreateAttribute("FixedExpense")
                    xFixedExpense.Value = decimalToString(nInfo.FixedExpense)
                    xNorm.Attributes.Append(xFixedExpense)
                    Dim xProductivity = xPoolDoc.CreateAttribute("Productivity")
                    xProductivity.Value = decimalToString(nInfo.Productivity)
                    xNorm.Attributes.Append(xProductivity)
                    Dim xRate = xPoolDoc.CreateAttribute("Rate")
                    xRate.Value = decimalToString(nInfo.Rate)
                    xNorm.Attributes.Append(xRate)
                    Dim xQuantity = xPoolDoc.CreateAttribute("Quantity")
                    xQuantity.Value = integerToString(nInfo.Quantity)
                    xNorm.Attributes.Append(xQuantity)
                    Dim xUtilization As XmlAttribute = xPoolDoc.CreateAttribute("Utilization")
                    xUtilization.Value = floatToString(nInfo.Utilization)
                    xNorm.Attributes.Append(xUtilization)
                    Dim xCorrection As XmlAttribute = xPoolDoc.CreateAttribute("Correction")
                    xCorrection.Value = floatToString(nInfo.Correction)
                    xNorm.Attributes.Append(xCorrection)
                Next
            Next
        End Sub
        ''' <summary>
        ''' Uses the same element and attribute names as Saver10's team section, differing only in
        ''' invariant formatting, so both loaders read team elements alike.
        ''' </summary>
        Private Sub saveTeams()
            Dim xTeams = xPoolDoc.CreateElement("Teams")
            xPool.AppendChild(xTeams)
            For Each cr In pool.Teams
                Dim xTeam = xPoolDoc.CreateElement("Team")
                xTeams.AppendChild(xTeam)
                Dim xCode = xPoolDoc.CreateAttribute("Code")
                xCode.Value = cr.Code
                xTeam.Attributes.Append(xCode)
                Dim xName = xPoolDoc.CreateAttribute("Name")
                xName.Value = cr.Name
                xTeam.Attributes.Append(xName)
                Dim xStandardRate = xPoolDoc.CreateAttribute("StandardRate")
                ' The team's rate comes from its own Resource properties; on loading, a new
                ' ResProperties is rebuilt with a fixed kind, and only name, code and rate come
                ' from the file.
                xStandardRate.Value = floatToString(cr.Resource.StandardRate)
                xTeam.Attributes.Append(xStandardRate)
                For Each tm In cr.Members
                    Dim xMember = xPoolDoc.CreateElement("Member")
                    xTeam.AppendChild(xMember)
                    Dim xResName = xPoolDoc.CreateAttribute("ResName")
                    xResName.Value = tm.ResName
                    xMember.Attributes.Append(xResName)
                    Dim xQuantity = xPoolDoc.CreateAttribute("Quantity")
                    xQuantity.Value = integerToString(tm.Quantity)
                    xMember.Attributes.Append(xQuantity)
                    Dim xUtilization As XmlAttribute = xPoolDoc.CreateAttribute("Utilization")
                    xUtilization.Value = floatToString(tm.Utilization)
                    xMember.Attributes.Append(xUtilization)
                Next

                For Each ci In cr.CostItems
                    Dim xItem As XmlElement = xPoolDoc.CreateElement("Item")
                    xTeam.AppendChild(xItem)
                    Dim xResName As XmlAttribute = xPoolDoc.CreateAttribute("ResName")
                    xResName.Value = ci.ResName
                    xItem.Attributes.Append(xResName)
                    Dim xFixedExpense As XmlAttribute
                    xFixedExpense = xPoolDoc.CreateAttribute("FixedExpense")
                    xFixedExpense.Value = decimalToString(ci.FixedExpense)
                    xItem.Attributes.Append(xFixedExpense)
                    Dim xRate = xPoolDoc.CreateAttribute("Rate")
                    xRate.Value = decimalToString(ci.Rate)
                    xItem.Attributes.Append(xRate)
                    Dim xUtilization As XmlAttribute = xPoolDoc.CreateAttribute("Utilization")
                    xUtilization.Value = floatToString(ci.Utilization)
                    xItem.Attributes.Append(xUtilization)
                    Dim xCorrection As XmlAttribute = xPoolDoc.CreateAttribute("Correction")
                    xCorrection.Value = floatToString(ci.Correction)
                    xItem.Attributes.Append(xCorrection)
                Next
            Next
        End Sub

        ''' <summary>
        ''' Loader11 finds both sections by name, so their order in the file does not matter for
        ''' reading.
        ''' </summary>
        Public Sub Save()
            saveResources()
            saveTeams()
        End Sub
    End Class
    ''' <summary>
    ''' Builds the whole NormPool subtree first and attaches it as the document root last. An
    ''' XmlDocument accepts only one root element, so each call needs a document that does not have
    ''' one yet.
    ''' </summary>
    Public Shared Sub Save(ByVal pool As NormPool, ByVal xPoolDoc As XmlDocument)
        Dim xPool = xPoolDoc.CreateElement("NormPool")
        Dim xVersion = xPoolDoc.CreateAttribute("Version")
        ' The version is fixed at 1.1, so every document built here goes through Loader11 when
        ' read back.
        xVersion.Value = "1.1"
        xPool.Attributes.Append(xVersion)
        Dim xSaver = New Saver11(pool, xPoolDoc, xPool)
        xSaver.Save()
        xPoolDoc.AppendChild(xPool)
    End Sub
    ''' <summary>
    ''' Serialises into a new document and hands it, together with the caller's target (a path or
    ''' the web-mode name), to ConfigManager, returning whatever that call returns.
    ''' </summary>
    Public Shared Function Save(ByVal pool As NormPool, ByVal filename As Object) As Object
        Dim xPoolDoc = New XmlDocument
        Save(pool, xPoolDoc)
        Return ConfigManager.SaveNormsXmlDoc(filename, xPoolDoc)
    End Function
    ''' <summary>
    ''' Reads the 1.0 layout in three steps that must run in order: resources into a dictionary
    ''' keyed by name, then roles and teams that look resources up in it. Unlike Loader11, a missing
    ''' attribute, an unknown resource name or a duplicate resource name throws here instead of
    ''' being skipped.
    ''' </summary>
    Private Class Loader10
        Private normStore As NormPool
        Private logger As CalcLogger
        Private xPoolDoc As XmlDocument
        Public Sub New(ByVal poolDocument As XmlDocument, ByVal pLogger As CalcLogger)
            xPoolDoc = poolDocument
            logger = pLogger
        End Sub

        ''' <summary>
        ''' Builds the name-to-properties map for the later steps. Non-element nodes such as
        ''' comments and whitespace are passed over; elements with the wrong name are logged as
        ''' warnings and skipped. Dictionary.Add throws on a second resource with the same Name.
        ''' </summary>
        Private Function loadResources(ByVal xResources As XmlElement) As Dictionary(Of String, ResProperties)
            Dim resDict = New Dictionary(Of String, ResProperties)
            For Each iNode As XmlNode In xResources.ChildNodes
                If iNode.NodeType = XmlNodeType.Element Then
                    Dim xElement As XmlElement = CType(iNode, XmlElement)
                    If xElement.Name <> "Resource" Then
                        logger.Log("Неверный элемент справочника нормативов: " + xElement.Name, -1,
                                       GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                        Continue For
                    End If
                    ' Each attribute is required: the indexer returns Nothing for a missing
                    ' attribute, and reading its Value then throws. Virtual must be "True" or
                    ' "False", in any letter case.
                    Dim rInfo As New ResProperties(xElement.Attributes("Kind").Value, Nothing)
                    rInfo.Name = xElement.Attributes("Name").Value
                    rInfo.Code = xElement.Attributes("Role").Value
                    rInfo.MaterialLabel = xElement.Attributes("MaterialLabel").Value
                    ' Parsed with the current culture, so a file reads correctly only under a
                    ' culture that has the same decimal separator as the one it was written under.
                    rInfo.StandardRate = [Double].Parse(xElement.Attributes("StandardRate").Value, NumberStyles.Float)
                    rInfo.Virtual = [Boolean].Parse(xElement.Attributes("Virtual").Value)
                    resDict.Add(rInfo.Name, rInfo)
                End If
            Next
            Return resDict
        End Function
        ''' <summary>
        ''' Turns every Role into a ComplexResource for the resource named by its ResName and fills
        ''' it from the Norm children. Each Norm must also name a known resource, or the lookup
        ''' throws KeyNotFoundException. The finished resource is added to the pool only after all
        ''' of its norms are attached.
        ''' </summary>
        Private Sub loadRoles(ByVal xRoles As XmlElement, ByVal resByName As Dictionary(Of String, ResProperties))
            For Each iNode As XmlNode In xRoles.ChildNodes
                If iNode.NodeType = XmlNodeType.Element Then
                    Dim xElement As XmlElement = CType(iNode, XmlElement)
                    If xElement.Name <> "Role" Then
                        logger.Log("Неверный элемент справочника нормативов: " + xElement.Name, -1,
                                       GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                        Continue For
                    End If
                    Dim rInfo = resByName(xElement.Attributes("ResName").Value)
                    Dim cr As New ComplexResource(normStore, rInfo)
                    For Each jNode As XmlNode In xElement.ChildNodes
                        If jNode.NodeType = XmlNodeType.Element Then
                            Dim xNorm As XmlElement = CType(jNode, XmlElement)
                            If xNorm.Name <> "Norm" Then
                                logger.Log("Неверный элемент справочника нормативов: " + xNorm.Name, -1,
                                               GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                                Continue For
                            End If
                            Dim ri = resByName(xNorm.Attributes("ResName").Value)
                            Dim ni As New SourceNorm(ri)
                            ni.FixedExpense = [Decimal].Parse(xNorm.Attributes("FixedExpense").Value, NumberStyles.Float)
                            ni.Productivity = [Decimal].Parse(xNorm.Attributes("Productivity").Value, NumberStyles.Float)
                            ni.Rate = [Decimal].Parse(xNorm.Attributes("Rate").Value, NumberStyles.Float)
                            ni.Quantity = Integer.Parse(xNorm.Attributes("Quantity").Value, NumberStyles.Integer)
                            ni.Utilization = [Single].Parse(xNorm.Attributes("Utilization").Value, NumberStyles.Float)
                            ni.Correction = [Single].Parse(xNorm.Attributes("Correction").Value, NumberStyles.Float)
                            ' A NormException from AddNorm or AddCR is not caught here and
                            ' propagates out of Load.
                            cr.AddNorm(ri, ni)
                        End If
                    Next
                    normStore.AddCR(cr)
                End If
            Next
        End Sub
        ''' <summary>
        ''' Rebuilds each Team as a ResourceTeam. Its properties get the fixed kind literal, and no
        ''' MaterialLabel or Virtual value is read from the file. Member children become TeamMember
        ''' entries and Item children become cost norms, both resolved by ResName in the dictionary.
        ''' </summary>
        Private Sub loadTeams(ByVal xTeams As XmlElement, ByVal resByName As Dictionary(Of String, ResProperties))
            For Each iNode As XmlNode In xTeams.ChildNodes
                If iNode.NodeType = XmlNodeType.Element Then
                    Dim xElement As XmlElement = CType(iNode, XmlElement)
                    If xElement.Name <> "Team" Then
                        logger.Log("Неверный элемент справочника нормативов: " + xElement.Name, -1,
                                       GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                        Continue For
                    End If
                    Dim rInfo As New ResProperties("5.КОМАНДЫ", Nothing)
                    rInfo.Name = xElement.Attributes("Name").Value
                    rInfo.Code = xElement.Attributes("Code").Value
                    rInfo.StandardRate = [Double].Parse(xElement.Attributes("StandardRate").Value, NumberStyles.Float)
                    Dim cr As New ResourceTeam(normStore, rInfo)
                    ' The team is added to the pool before its members and items are attached.
                    normStore.AddTeam(cr)
                    For Each jNode As XmlNode In xElement.ChildNodes
                        If jNode.NodeType = XmlNodeType.Element Then
                            Dim xItem As XmlElement = CType(jNode, XmlElement)
                            ' Any child other than Member or Item is logged and skipped.
                            If Not xItem.Name = "Member" And Not xItem.Name = "Item" Then
                                logger.Log("Неверный элемент справочника нормативов: " + xItem.Name, -1,
                                               GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                                Continue For
                            End If

                            If xItem.Name = "Item" Then
                                Dim ri = resByName(xItem.Attributes("ResName").Value)
                                ' Cost items reuse SourceNorm but set neither Productivity nor
                                ' Quantity, so those keep whatever value SourceNorm starts with.
                                Dim ni As New SourceNorm(ri)
                                ni.FixedExpense = [Decimal].Parse(xItem.Attributes("FixedExpense").Value, NumberStyles.Float)
                                ni.Rate = [Decimal].Parse(xItem.Attributes("Rate").Value, NumberStyles.Float)
                                ni.Utilization = [Single].Parse(xItem.Attributes("Utilization").Value, NumberStyles.Float)
                                ni.Correction = [Single].Parse(xItem.Attributes("Correction").Value, NumberStyles.Float)
                                cr.AddCost(ri, ni)
                            Else
                                Dim ri = resByName(xItem.Attributes("ResName").Value)
                                Dim ni As New TeamMember(ri)
                                ni.Quantity = Integer.Parse(xItem.Attributes("Quantity").Value, NumberStyles.Integer)
                                ni.Utilization = [Single].Parse(xItem.Attributes("Utilization").Value, NumberStyles.Float)
                                cr.AddMember(ri, ni)
                            End If
                        End If
                    Next
                End If
            Next
        End Sub
        ''' <summary>
        ''' Finds the three sections among the root's direct children; if a name repeats, the last
        ''' occurrence is used. When any section is missing, an error is logged and the empty pool
        ''' is returned rather than Nothing.
        ''' </summary>
        Public Function Load() As NormPool
            normStore = New NormPool
            Dim xResources As XmlElement = Nothing
            Dim xRoles As XmlElement = Nothing
            Dim xTeams As XmlElement = Nothing
            For Each iNode As XmlNode In xPoolDoc.DocumentElement.ChildNodes
                If iNode.NodeType = XmlNodeType.Element Then
                    Dim xElement As XmlElement = CType(iNode, XmlElement)
                    Select Case xElement.Name
                        Case "Resources"
                            xResources = xElement
                        Case "Roles"
                            xRoles = xElement
                        Case "Teams"
                            xTeams = xElement
                    End Select
                End If
            Next

            If xResources Is Nothing Or xRoles Is Nothing Or xTeams Is Nothing Then
                logger.Log("Неверный формат справочника нормативов", -1, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
            Else
                ' Roles and teams need the dictionary built here, so this call must come first.
                Dim resources = loadResources(xResources)
                loadRoles(xRoles, resources)
                loadTeams(xTeams, resources)
            End If
            Return normStore
        End Function
    End Class
    ''' <summary>
    ''' Reads the 1.1 layout leniently: numbers are normalised before invariant parsing, and norms,
    ''' members and items that name a resource not in the pool are skipped instead of raising
    ''' errors. Resources are looked up in the pool itself rather than in a separate dictionary.
    ''' </summary>
    Private Class Loader11
        Private normStore As NormPool
        Private logger As CalcLogger
        Private xPoolDoc As XmlDocument
        Public Sub New(ByVal poolDocument As XmlDocument, ByVal pLogger As CalcLogger)
            xPoolDoc = poolDocument
            logger = pLogger
        End Sub

        Private Function unifyNumberString(ByVal str As String) As String
            Dim ss = str.Trim.Replace(" ", "").Replace(",", ".")
            Dim parts = ss.Split(New Char() {"."c})
            If parts.Length > 1 Then
                ss = String.Join("", parts, 0, parts.Length - 1)
                ss = String.Format("{0}.{1}", ss, parts(parts.Length - 1))
            End If
            Return ss
        End Function
        Private Function strToDouble(ByVal str As String) As [Double]
            Return [Double].Parse(unifyNumberString(str), NumberStyles.Float, CultureInfo.InvariantCulture)
        End Function
        Private Function strToDecimal(ByVal str As String) As [Decimal]
            Return [Decimal].Parse(unifyNumberString(str), NumberStyles.Float, CultureInfo.InvariantCulture)
        End Function
        ''' <summary>
        ''' Integers are not normalised. Leading and trailing whitespace is allowed by
        ''' NumberStyles.Integer, but inner spaces or any separator make the parse fail.
        ''' </summary>
        Private Function strToInteger(ByVal str As String) As Integer
            Return Integer.Parse(str, NumberStyles.Integer, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Works in two passes so that a norm may name a resource defined later in the file. The
        ''' first pass creates and registers a ComplexResource for every Resource element and
        ''' remembers the element. The second pass revisits each element, finds its ComplexResource
        ''' by Name and attaches the Norm children.
        ''' </summary>
        Private Sub loadResources(ByVal xResources As XmlElement)
            Dim rList As New List(Of XmlElement)()
            For Each iNode As XmlNode In xResources.ChildNodes
                If iNode.NodeType = XmlNodeType.Element Then
                    Dim xElement As XmlElement = CType(iNode, XmlElement)
                    If xElement.Name <> "Resource" Then
                        logger.Log("Неверный элемент справочника нормативов: " + xElement.Name, -1,
                                       GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                        Continue For
                    End If
                    rList.Add(xElement)
                    Dim rInfo As New ResProperties(xElement.Attributes("Kind").Value, Nothing)
                    rInfo.Name = xElement.Attributes("Name").Value
                    rInfo.Code = xElement.Attributes("Role").Value
                    rInfo.MaterialLabel = xElement.Attributes("MaterialLabel").Value
                    rInfo.StandardRate = strToDouble(xElement.Attributes("StandardRate").Value)
                    rInfo.Virtual = [Boolean].Parse(xElement.Attributes("Virtual").Value)
                    Dim cr As New ComplexResource(normStore, rInfo)
                    normStore.AddCR(cr)
                End If
            Next
            For Each xRes In rList
                Dim cr = normStore.GetCRByName(xRes.Attributes("Name").Value)
                For Each iNode As XmlNode In xRes.ChildNodes
                    If iNode.NodeType = XmlNodeType.Element Then
                        Dim xElement As XmlElement = CType(iNode, XmlElement)
                        If xElement.Name <> "Norm" Then
                            logger.Log("Неверный элемент справочника нормативов: " + xElement.Name, -1,
                                           GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                            Continue For
                        End If
                        Dim nResName As String = xElement.Attributes("ResName").Value
                        ' A norm naming an unknown resource is dropped without a log entry.
                        If Not normStore.ContainsResName(nResName) Then Continue For
                        Dim rInfo = normStore.GetCRByName(nResName).Resource
                        Dim nInfo As New SourceNorm(rInfo)
                        nInfo.FixedExpense = strToDecimal(xElement.Attributes("FixedExpense").Value)
                        nInfo.Productivity = strToDecimal(xElement.Attributes("Productivity").Value)
                        nInfo.Rate = strToDecimal(xElement.Attributes("Rate").Value)
                        nInfo.Quantity = strToInteger(xElement.Attributes("Quantity").Value)
                        nInfo.Utilization = CType(strToDouble(xElement.Attributes("Utilization").Value), [Single])
                        nInfo.Correction = CType(strToDouble(xElement.Attributes("Correction").Value), [Single])
                        ' A NormException from AddNorm is swallowed, so one rejected norm does not
                        ' stop the load; that norm is simply missing from the resource.
                        Try
                            cr.AddNorm(rInfo, nInfo)
                        Catch ex As NormException
                        End Try

                    End If
                Next
                ' AddCR is called again for the same resource once its norms are attached, and a
                ' NormException from this call is ignored.
                Try
                    normStore.AddCR(cr)
                Catch ex As NormException
                End Try
            Next
        End Sub
        ''' <summary>
        ''' Reads teams as Loader10 does, but resolves resources from the pool filled by
        ''' loadResources, so it must run after that method. Children naming unknown resources are
        ''' skipped silently.
        ''' </summary>
        Private Sub loadTeams(ByVal xTeams As XmlElement)
            For Each iNode As XmlNode In xTeams.ChildNodes
                If iNode.NodeType = XmlNodeType.Element Then
                    Dim xElement As XmlElement = CType(iNode, XmlElement)
                    If xElement.Name <> "Team" Then
                        logger.Log("Неверный элемент справочника нормативов: " + xElement.Name, -1,
                                       GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                        Continue For
                    End If
                    Dim rInfo As New ResProperties("5.КОМАНДЫ", Nothing)
                    rInfo.Name = xElement.Attributes("Name").Value
                    rInfo.Code = xElement.Attributes("Code").Value
                    rInfo.StandardRate = strToDouble(xElement.Attributes("StandardRate").Value)
                    Dim cr As New ResourceTeam(normStore, rInfo)
                    ' A NormException from AddTeam is ignored, and the team's children are still
                    ' added to the ResourceTeam object.
                    Try
                        normStore.AddTeam(cr)
                    Catch ex As NormException
                    End Try

                    For Each jNode As XmlNode In xElement.ChildNodes
                        If jNode.NodeType = XmlNodeType.Element Then
                            Dim xItem As XmlElement = CType(jNode, XmlElement)
                            If Not xItem.Name = "Member" And Not xItem.Name = "Item" Then
                                logger.Log("Неверный элемент справочника нормативов: " + xItem.Name, -1,
                                               GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                                Continue For
                            End If
                            Dim rName As String = xItem.Attributes("ResName").Value
                            ' The name is checked before branching, so members and items with an
                            ' unknown resource are both skipped.
                            If Not normStore.ContainsResName(rName) Then Continue For
                            If xItem.Name = "Item" Then
                                Dim ri = normStore.GetCRByName(rName).Resource
                                Dim ni As New SourceNorm(ri)
                                ni.FixedExpense = strToDecimal(xItem.Attributes("FixedExpense").Value)
                                ni.Rate = strToDecimal(xItem.Attributes("Rate").Value)
                                ' Utilization and Correction are parsed as Double and then
                                ' narrowed to Single.
                                ni.Utilization = CType(strToDouble(xItem.Attributes("Utilization").Value), [Single])
                                ni.Correction = CType(strToDouble(xItem.Attributes("Correction").Value), [Single])
                                cr.AddCost(ri, ni)
                            Else
                                Dim ri = normStore.GetCRByName(rName).Resource
                                Dim tm As New TeamMember(ri)
                                tm.Quantity = strToInteger(xItem.Attributes("Quantity").Value)
                                tm.Utilization = CType(strToDouble(xItem.Attributes("Utilization").Value), [Single])
                                cr.AddMember(ri, tm)
                            End If
                        End If
                    Next
                End If
            Next
        End Sub
        ''' <summary>
        ''' Only Resources and Teams are required; a Roles section from the 1.0 layout, or any other
        ''' element, is ignored. A missing section is logged as an error and an empty pool is
        ''' returned. If a section name repeats, the last one is used.
        ''' </summary>
        Public Function Load() As NormPool
            normStore = New NormPool
            Dim xResources As XmlElement = Nothing
            Dim xTeams As XmlElement = Nothing
            For Each iNode As XmlNode In xPoolDoc.DocumentElement.ChildNodes
                If iNode.NodeType = XmlNodeType.Element Then
                    Dim xElement As XmlElement = CType(iNode, XmlElement)
                    Select Case xElement.Name
                        Case "Resources"
                            xResources = xElement
                        Case "Teams"
                            xTeams = xElement
                    End Select
                End If
            Next

            If xResources Is Nothing Or xTeams Is Nothing Then
                logger.Log("Неверный формат справочника нормативов", -1, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
            Else
                ' Order matters: teams resolve their members and cost items against the resources
                ' registered here.
                loadResources(xResources)
                loadTeams(xTeams)
            End If
            Return normStore
        End Function
    End Class
End Class

End Namespace
