Imports Microsoft.Office.Interop

Namespace Smeta
    ''' <summary>
    ''' Loader of an estimate exported by the Ukrainian accounting system (UA STS) as XML. The file
    ''' reads into STS_DataSet (a UASTSds: PROJECT, DOCUMS, RAZDEL, RASCENKA, RESURS, STOIMOST, …);
    ''' each DOCUMS row becomes one document of STS_doc, keyed by its ID, with its sections
    ''' (RAZDEL) as chapters, its work items (RASCENKA) as positions and their resources (RESURS)
    ''' as resource assignments, linked through ID/IDPARENT and IDPD (the document). The edit data of a
    ''' document is kept beside the estimate settings file, one file a document id, and is applied
    ''' to the document when it is loaded.
    ''' The state is shared, since one STS file is worked on at a time.
    ''' </summary>
    Friend Class UASTS
        Inherits ARPSScheme.Loader

        ''' <summary>How much of an STS estimate the active project already holds.</summary>
        Public Enum LoadedMode
            None
            NotLoaded
            RolledUpOrPartial
            Full
        End Enum

        Public Shared CurPjLoadedMode As LoadedMode = LoadedMode.None
        Public Shared STS_DataSet As UASTSds
        Public Shared STS_doc As ARPSDoc() = {}
        Public Shared STS_ProjectID As String
        Public Shared STS_ProjectName As String
        Public Shared STS_Warnings As List(Of KeyValuePair(Of String, String))
        Public Shared SubcontractorByDefault As MSProject.Resource

        ''' <summary>Prefixes that Text19 of a task made from a roll-up or a full set carries before the STS project id.</summary>
        Private Const FullSetPrefix As String = "FullSetFrom_"
        Private Const RolledUpPrefix As String = "RolledUpFrom_"

        Private ReadOnly path As String

        Public Sub New(path As String)
            MyBase.New(Nothing)
            Me.path = path
        End Sub

        ''' <summary>True when the file reads as an STS data set with a project and at least one document.</summary>
        Public Shared Function IsSTSxmlCorrect(path As String) As Boolean
            Try
                Dim ds As New UASTSds
                ds.ReadXml(path)
                Return ds.PROJECT.Rows.Count > 0 AndAlso ds.DOCUMS.Rows.Count > 0
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Full when a task of the active project was made from the whole STS project (Text19
        ''' "FullSetFrom_…"), RolledUpOrPartial when one was made from a roll-up (Text19
        ''' "RolledUpFrom_…") or carries an STS document id in Text20, otherwise NotLoaded. With
        ''' currentFileOnly only tasks of the STS project read last count. None without an active project.
        ''' </summary>
        Public Shared Function GetActiveProjectSTSloadedMode(currentFileOnly As Boolean) As LoadedMode
            Dim pj As MSProject.Project = PPInterop.application.ActiveProject
            If pj Is Nothing Then Return LoadedMode.None
            Dim docIds As New HashSet(Of String)(STS_doc.Select(Function(d) d.UASTS_DOCUMS_ID.ToString()), StringComparer.OrdinalIgnoreCase)
            Dim mode = LoadedMode.NotLoaded
            For Each t As MSProject.Task In pj.Tasks
                If t Is Nothing Then Continue For
                Dim text19 = If(t.Text19, String.Empty)
                If text19.StartsWith(FullSetPrefix) AndAlso (Not currentFileOnly OrElse text19 = FullSetPrefix & STS_ProjectID) Then Return LoadedMode.Full
                If text19.StartsWith(RolledUpPrefix) AndAlso (Not currentFileOnly OrElse text19 = RolledUpPrefix & STS_ProjectID) Then mode = LoadedMode.RolledUpOrPartial
                If Not String.IsNullOrEmpty(t.Text20) AndAlso docIds.Contains(t.Text20) Then mode = LoadedMode.RolledUpOrPartial
            Next
            Return mode
        End Function

        ''' <summary>
        ''' The summary task of the document in the project (Text19 its id, ignoring case), or
        ''' Nothing when the document has none yet.
        ''' </summary>
        Public Shared Function GetUPlevelTask(pj As MSProject.Project, doc As ARPSDoc) As MSProject.Task
            Dim id = doc.UASTS_DOCUMS_ID.ToString()
            For Each t As MSProject.Task In pj.Tasks
                If t IsNot Nothing AndAlso t.Summary AndAlso String.Equals(t.Text19, id, StringComparison.OrdinalIgnoreCase) Then Return t
            Next
            Return Nothing
        End Function

#Region "Loader"
        Public Overrides Function FindSmeta() As Boolean
            Return IO.File.Exists(path)
        End Function

        Public Overrides Function IsSourceFormatOk() As Boolean
            Return IsSTSxmlCorrect(path)
        End Function

        Public Overrides Sub SetLoadSettings()
        End Sub

        Public Overrides Function ReadSmetaDocumentSettings() As ReadSmetaDocSettingsStatus
            Return ReadSmetaDocSettingsStatus.Ok
        End Function

        ''' <summary>Reads the file and makes the documents; False when it is missing or not an STS file.</summary>
        Public Overrides Function Load() As Boolean
            If Not FindSmeta() Then Return False
            Return LoadARPS()
        End Function

        Public Overrides Function LoadARPS() As Boolean
            Dim ds As New UASTSds
            Try
                ds.ReadXml(path)
            Catch ex As Exception
                Return False
            End Try
            If ds.PROJECT.Rows.Count = 0 Then Return False
            STS_DataSet = ds
            Dim project = ds.PROJECT(0)
            STS_ProjectID = project.ID
            STS_ProjectName = If(project.IsNull("NAMEZ"), String.Empty, project.NAMEZ)
            Dim docs As New List(Of ARPSDoc)
            For Each d As UASTSds.DOCUMSRow In ds.DOCUMS
                Dim sdoc As New ARPSDoc(ARPSDoc.SmetaLoadSettings.LoadSettings())
                Dim id As Guid
                If Guid.TryParse(d.ID, id) Then sdoc.UASTS_DOCUMS_ID = id
                Dim parentId As Guid
                If Not d.IsNull("IDPARENT") AndAlso Guid.TryParse(d.IDPARENT, parentId) Then sdoc.UASTS_DOCUMS_ParetntID = parentId
                sdoc.UASTS_DOCUMS_TopLevel = sdoc.UASTS_DOCUMS_ParetntID.Equals(Guid.Empty)
                If Not d.IsNull("TIP") Then Int16.TryParse(d.TIP, sdoc.UASTS_DOCUMS_TIP)
                sdoc.DocNo = If(d.IsNull("NUMD"), String.Empty, d.NUMD)
                Dim descr As New ARPSDoc.DocumentID(Me, d, sdoc)
                LoadDocumentContent(ds, d.ID, sdoc)
                Dim edited As New dsARPS
                If ReadDataSet(edited, sdoc.UASTS_DOCUMS_ID) Then sdoc.LoadEdited(edited)
                sdoc.Prepare()
                docs.Add(sdoc)
            Next
            STS_doc = docs.ToArray()
            Return True
        End Function

        ''' <summary>
        ''' Chapters, positions and resources of the document: a section's level is its depth under
        ''' other sections; a work item goes to its section (or to a chapter "Без раздела"), and is
        ''' kept in Positions by its ID.
        ''' </summary>
        Private Sub LoadDocumentContent(ds As UASTSds, docId As String, sdoc As ARPSDoc)
            Dim sections = ds.RAZDEL.Where(Function(r) String.Equals(Text(r, "IDPD"), docId, StringComparison.OrdinalIgnoreCase)).ToList()
            Dim chapters As New Dictionary(Of String, ARPSDoc.Chapter)(StringComparer.OrdinalIgnoreCase)
            For Each r In sections
                chapters(r.ID) = New ARPSDoc.Chapter(Me, r, sdoc)
            Next
            For Each r In sections
                Dim ch = chapters(r.ID)
                Dim parentId = Text(r, "IDPARENT")
                Dim level As Short = 1
                While chapters.ContainsKey(parentId) AndAlso level < 100
                    If level = 1 Then ch.ParentChapter = chapters(parentId)
                    level += 1S
                    Dim pid = parentId
                    parentId = Text(sections.First(Function(x) String.Equals(x.ID, pid, StringComparison.OrdinalIgnoreCase)), "IDPARENT")
                End While
                ch.Level = level
            Next
            Dim noSection As ARPSDoc.Chapter = Nothing
            For Each p In ds.RASCENKA.Where(Function(x) String.Equals(Text(x, "IDPD"), docId, StringComparison.OrdinalIgnoreCase)).OrderBy(Function(x) Number(x, "NUMP"))
                Dim ch As ARPSDoc.Chapter = Nothing
                If Not chapters.TryGetValue(Text(p, "IDPARENT"), ch) Then
                    If noSection Is Nothing Then
                        noSection = New ARPSDoc.Chapter(Me, Nothing, sdoc)
                        noSection.Name = "Без раздела"
                        noSection.Level = 1
                    End If
                    ch = noSection
                End If
                Dim pos As New ARPSDoc.Position(Me, p, ch)
                If Not sdoc.Positions.ContainsKey(pos.UASTS_ID) Then sdoc.Positions.Add(pos.UASTS_ID, pos)
                For Each r In ds.RESURS.Where(Function(x) String.Equals(Text(x, "IDPARENT"), p.ID, StringComparison.OrdinalIgnoreCase))
                    Dim ra As New ARPSDoc.ResourceAssignment(Me, r, pos)
                Next
            Next
        End Sub

        Private Shared Function Text(row As DataRow, column As String) As String
            Return If(row.Table.Columns.Contains(column) AndAlso Not row.IsNull(column), row(column).ToString().Trim(), String.Empty)
        End Function

        Private Shared Function Number(row As DataRow, column As String) As Double
            Dim v As Double
            If row.Table.Columns.Contains(column) AndAlso Not row.IsNull(column) Then PPInterop.ParseNumber(row(column), v)
            Return v
        End Function

        ''' <summary>The file of a document's edit data, beside the estimate settings file.</summary>
        Private Shared Function EditDataPath(localSmetaID As Guid?) As String
            Return IO.Path.Combine(IO.Path.GetDirectoryName(SM.SmetaXmlPath), String.Format("sts{{{0}}}.xml", If(localSmetaID, Guid.Empty).ToString().ToUpper()))
        End Function

        Public Overrides Function SaveDataSet(ds As dsARPS, Optional localSmetaID As Guid? = Nothing) As Boolean
            Return DatasetSaver.SaveToXML(ds, EditDataPath(localSmetaID), "")
        End Function

        Public Overrides Function ReadDataSet(ds As dsARPS, Optional localSmetaID As Guid? = Nothing) As Boolean
            Return DatasetSaver.ReadFromXML(ds, EditDataPath(localSmetaID), "")
        End Function

        ''' <summary>The document's heading: number and name from its DOCUMS row.</summary>
        Public Overrides Sub Init(r As ARPSScheme.DocumentID, data As Object)
            Dim d = TryCast(data, UASTSds.DOCUMSRow)
            If d Is Nothing Then Return
            r.DocNo = If(d.IsNull("NUMD"), String.Empty, d.NUMD)
            r.DocName = If(d.IsNull("NAMED"), String.Empty, d.NAMED)
            Dim id As Guid
            If Guid.TryParse(d.ID, id) Then r.UASTS_ID = id
            r.UASTS_TIP = If(d.IsNull("TIP"), String.Empty, d.TIP)
        End Sub

        Public Overrides Sub Init(r As ARPSScheme.StdID, data As Object)
        End Sub

        Public Overrides Sub Init(r As ARPSScheme.Comment, data As Object)
        End Sub

        ''' <summary>A section (RAZDEL): number, name, its ID and its parent's.</summary>
        Public Overrides Sub Init(r As ARPSScheme.Chapter, data As Object)
            Dim row = TryCast(data, DataRow)
            If row Is Nothing Then Return
            r.Number = Text(row, "NUMR")
            r.Name = Misc.ReplaceForbiddenSymbolsForTaskname(Text(row, "NAMER"), SM.Smeta.replaceSymbol)
            r.UASTS_ID = Text(row, "ID")
            r.UASTS_ParentID = Text(row, "IDPARENT")
        End Sub

        ''' <summary>
        ''' A work item (RASCENKA): number, justification as code, name, unit, volume and the unit
        ''' costs: total, salary, labour, machines, machinists' salary and labour, materials. The
        ''' corrected values equal the loaded ones.
        ''' </summary>
        Public Overrides Sub Init(r As ARPSScheme.Position, data As Object)
            Dim row = TryCast(data, DataRow)
            If row Is Nothing Then Return
            r.Number = CInt(Number(row, "NUMP"))
            r.Code = Text(row, "OBOSNOV")
            r.Name = Misc.ReplaceForbiddenSymbolsForTaskname(Text(row, "NAMEP"), SM.Smeta.replaceSymbol)
            r.Measure = Text(row, "SIZEP")
            r.WorkVolume = Number(row, "VOLAP")
            r.DirectCosts = Number(row, "EDALL") : r.DirectCostsWCorr = r.DirectCosts
            r.BasicSalary = Number(row, "EDZP") : r.BasicSalaryWCorr = r.BasicSalary
            r.WorkerWork = Number(row, "EDTRUD") : r.WorkerWorkWCorr = r.WorkerWork
            r.MachMechExplCost = Number(row, "EDMASH") : r.MachMechExplCostWCorr = r.MachMechExplCost
            r.MachinistSalary = Number(row, "EDMASHZP") : r.MachinistSalaryWCorr = r.MachinistSalary
            r.MachinistWork = Number(row, "EDMASHTRUD") : r.MachinistWorkWCorr = r.MachinistWork
            r.MaterialCost = Number(row, "EDMT") : r.MaterialCostWCorr = r.MaterialCost
            r.UASTS_ID = Text(row, "ID")
            r.UASTS_ParentRazdelID = Text(row, "IDPARENT")
        End Sub

        ''' <summary>
        ''' A resource (RESURS): justification as code, name, unit, its type (TIP 0 to 4 as in
        ''' ETypeId, material otherwise), the norm per unit of work and the unit price.
        ''' </summary>
        Public Overrides Sub Init(r As ARPSScheme.Resource, data As Object)
            Dim row = TryCast(data, DataRow)
            If row Is Nothing Then Return
            r.FromTask = False
            r.Code = Text(row, "OBOSNOV")
            r.Name = Misc.ReplaceResForbiddenSymbols(Text(row, "NAMER"), SM.Smeta.replaceSymbol)
            r.Measure = Text(row, "SIZER")
            Dim tip = CInt(Number(row, "TIP"))
            r.TypeId = If(tip >= 0 AndAlso tip <= 4, tip, ARPSScheme.Resource.ETypeId.Material)
            r.RatePerVolume = Number(row, "NORMR")
            r.NormPrice = Number(row, "SMTPR")
            r.FactPrice = r.NormPrice
            Dim parentId As Guid
            If Guid.TryParse(Text(row, "IDPARENT"), parentId) Then r.UASTS_ParentID = parentId
        End Sub

        Public Overrides Sub Init(r As ARPSScheme.Coeff, data As Object)
        End Sub

        Public Overrides Sub Init(r As ARPSScheme.LimitCost, data As Object)
        End Sub
#End Region
    End Class
End Namespace
