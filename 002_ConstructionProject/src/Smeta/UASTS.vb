Imports Microsoft.Office.Interop

Namespace Smeta
    ''' <summary>
    ''' Loader of an estimate exported by the Ukrainian accounting system (UA STS) as XML. The file
    ''' reads into STS_DataSet (a UASTSds: PROJECT, DOCUMS, RAZDEL, RASCENKA, RESURS, STOIMOST, …);
    ''' each DOCUMS row becomes one document of STS_doc, keyed by its ID. The edit data of a
    ''' document is kept beside the estimate settings file, one file a document id.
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
                docs.Add(sdoc)
            Next
            STS_doc = docs.ToArray()
            Return True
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

        Public Overrides Sub Init(r As ARPSScheme.Chapter, data As Object)
        End Sub

        Public Overrides Sub Init(r As ARPSScheme.Position, data As Object)
        End Sub

        Public Overrides Sub Init(r As ARPSScheme.Resource, data As Object)
        End Sub

        Public Overrides Sub Init(r As ARPSScheme.Coeff, data As Object)
        End Sub

        Public Overrides Sub Init(r As ARPSScheme.LimitCost, data As Object)
        End Sub
#End Region
    End Class
End Namespace
