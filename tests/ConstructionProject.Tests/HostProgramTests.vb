Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' Jobs that rest on the host program and the outside libraries as the add-in reaches them: the
''' start and the ribbons in the host's order, context menus, the resource sheet, task links
''' through the MPXJ formats, mail through the SMTP client.
''' </summary>
Public Class HostProgramTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "HostProgramTests_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>An export and its re-import keep every link with its type.</summary>
    <Theory>
    <InlineData("EXP_MPX", "links.mpx")>
    <InlineData("EXP_MSPDI", "links.xml")>
    Public Sub ExportedLinksReadBackWithTheirTypes(command As String, fileName As String)
        OpenExample(dir)
        App.ActiveProject.Tasks(4).LinkPredecessors(App.ActiveProject.Tasks(2), MSProject.PjTaskLinkType.pjFinishToFinish)
        App.FileSave()
        Dim expected = Links(App.ActiveProject)
        Dim target = Path.Combine(dir, fileName)

        Run(command, Sub(f) ChooseFile(f, target))
        Run("IMP_OTHERS", Sub(f) ChooseFile(f, target))

        Assert.Equal(2, App.Projects.Count)
        Assert.Equal({"Concrete footings<Excavation pjFinishToStart", "Steel frame<Concrete footings pjFinishToStart", "Steel frame<Excavation pjFinishToFinish"}, expected)
        Assert.Equal(expected, Links(App.ActiveProject))
    End Sub

    ''' <summary>A Primavera file's relationships become links of the type they name.</summary>
    <Fact>
    Public Sub PrimaveraFileImportLinksActivitiesAsItsRelationshipsSay()
        OpenExample(dir)
        Dim pmxml = Path.Combine(dir, "p6.xml")
        File.WriteAllText(pmxml,
            "<APIBusinessObjects xmlns=""http://xmlns.oracle.com/Primavera/P6/V8.3/API/BusinessObjects""><Project><Name>Depot</Name>" &
            "<Activity><ObjectId>100</ObjectId><Id>A100</Id><Name>Pour slab</Name></Activity>" &
            "<Activity><ObjectId>101</ObjectId><Id>A101</Id><Name>Cure slab</Name></Activity>" &
            "<Activity><ObjectId>102</ObjectId><Id>A102</Id><Name>Erect walls</Name></Activity>" &
            "<Relationship><PredecessorActivityObjectId>100</PredecessorActivityObjectId><SuccessorActivityObjectId>101</SuccessorActivityObjectId><Type>Finish to Finish</Type><Lag>8</Lag></Relationship>" &
            "<Relationship><PredecessorActivityObjectId>101</PredecessorActivityObjectId><SuccessorActivityObjectId>102</SuccessorActivityObjectId><Type>Finish to Start</Type><Lag>0</Lag></Relationship>" &
            "</Project></APIBusinessObjects>")

        Run("IMP_PRIMAVERA_FILE", Sub(f) ChooseFile(f, pmxml))

        Assert.Equal({"Cure slab<Pour slab pjFinishToFinish", "Erect walls<Cure slab pjFinishToStart"}, Links(App.ActiveProject))
    End Sub

    ''' <summary>
    ''' Export by e-mail of a detail request sends the form, as an attachment of a message with no
    ''' text, to the address in the selected task's request field, through the SMTP server the
    ''' settings name.
    ''' </summary>
    <Fact>
    Public Sub ExportByEmailSendsTheFormToTheAddressOfTheSelectedTask()
        OpenExample(dir)
        App.ActiveProject.Tasks(2).Text5 = "site@example.test"
        App.ActiveProject.CurrentDate = #3/10/2025#
        App.FileSave()
        App.SelectTaskRow(2)
        Dim schemas = SM.ExcelSchemasPath
        Directory.CreateDirectory(Path.GetDirectoryName(schemas))
        Dim hadSchemas = File.Exists(schemas)
        If hadSchemas Then File.Copy(schemas, Path.Combine(dir, "schemas.xml"))
        File.WriteAllText(schemas, "<Schemas><Schema ID=""Request""><Entity type=""Task""><Fields>" &
            "<Field cfName=""Unique ID"" name=""UID"" toLoad=""False"" style="""" type=""String"" SummaryRows=""False"" />" &
            "<Field cfName=""Name"" name=""Task"" toLoad=""False"" style="""" type=""String"" SummaryRows=""False"" /></Fields>" &
            "<TSData><ShowTSData>False</ShowTSData></TSData><Finance><Show>False</Show></Finance><DetalizationRequest><Field Name=""Text5"" /></DetalizationRequest></Entity></Schema></Schemas>")
        Dim settings = {"smtpHost", "smtpPort", "smtpEmail"}
        Dim saved = settings.Select(Function(n) SM.settingsStoreManager.GetItem(n)).ToArray()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim mail As String = ""
        Dim server As New Thread(Sub()
                                      Try
                                          mail = ReceiveMail(listener)
                                      Catch ex As SocketException
                                      End Try
                                  End Sub)
        server.Start()
        Try
            SM.settingsStoreManager.SetItem("smtpHost", "127.0.0.1")
            SM.settingsStoreManager.SetItem("smtpPort", CStr(CType(listener.LocalEndpoint, IPEndPoint).Port))
            SM.settingsStoreManager.SetItem("smtpEmail", "planner@example.test")

            Dim seen = Run("Excel_ExportByEmail", Sub(f)
                                                      If TypeOf f Is SelectSchema Then ClickExchangeForm(f).tsbSendSchema.PerformClick() Else f.DialogResult = DialogResult.OK
                                                  End Sub)

            server.Join(15000)
            Assert.Equal({"SelectSchema", "message:" & ConstructionProject.My.Resources.messages.Saving_finished}, seen)
            Assert.Contains("RCPT TO:<site@example.test>", mail)
            Assert.Contains("attachment; filename=""Request_example_site@example.test.xlsx""", mail)
            Assert.Contains("UEsDB", mail) ' the workbook: a zip package, in base64
        Finally
            listener.Stop()
            For i = 0 To settings.Length - 1
                SM.settingsStoreManager.SetItem(settings(i), saved(i))
            Next
            If hadSchemas Then File.Copy(Path.Combine(dir, "schemas.xml"), schemas, True) Else File.Delete(schemas)
        End Try
    End Sub

    ''' <summary>
    ''' The host reads the ribbons' markup and calls their onLoad before the add-in's Startup, so a
    ''' first start whose shared-folder dialog is cancelled hides the add-in's ribbon without an
    ''' error; the host then shows the second ribbon alone.
    ''' </summary>
    <Fact>
    Public Sub StartWhoseSharedFolderDialogIsCancelledEndsWithoutAnErrorAndHidesTheRibbon()
        Dim saved = SM.RegDirectorySharingPath
        Dim tests = GetType(HostProgramTests).Assembly.Location
        Dim domain = AppDomain.CreateDomain("cancelled start", Nothing, New AppDomainSetup With {.ApplicationBase = Path.GetDirectoryName(tests), .ConfigurationFile = tests & ".config"})
        Try
            Dim start = CType(domain.CreateInstanceAndUnwrap(GetType(CancelledStart).Assembly.FullName, GetType(CancelledStart).FullName), CancelledStart)

            Dim seen = start.Run()

            ' The offer of a default folder opens while the dialog closes, so it is answered first.
            Assert.Equal({"message:" & ConstructionProject.My.Resources.messages.DirSharing_EmptyPath, "DirectorySharing",
                          "message:" & ConstructionProject.My.Resources.messages.DirSharing_NoRootFolderSpecified, "tab:DALREBEX"}, seen)
        Finally
            AppDomain.Unload(domain)
            SM.RegDirectorySharingPath = saved
        End Try
    End Sub

    ''' <summary>
    ''' A shared-folder dialog closed with its box empty keeps the default folder the user accepts,
    ''' also where that folder is there already.
    ''' </summary>
    <Fact>
    Public Sub SharedFolderDialogClosedEmptyKeepsTheAcceptedDefaultFolderThatExists()
        Dim saved = {SM.RegDirectorySharingPath, SM.DirectorySharingPath}
        Dim folder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\CP"
        Dim made = Not Directory.Exists(folder)
        Directory.CreateDirectory(folder)
        Try
            Using answerer As New DialogAnswerer(Sub(f)
                                                     If TypeOf f Is DirectorySharing Then Click(f, "Button1_Cancel") Else f.DialogResult = DialogResult.Yes
                                                 End Sub),
                  form As New DirectorySharing()
                form.ShowDialog()
            End Using

            Assert.Equal({folder, folder}, {SM.RegDirectorySharingPath, SM.DirectorySharingPath})
        Finally
            SM.RegDirectorySharingPath = saved(0)
            SM.DirectorySharingPath = saved(1)
            If made Then Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>A first start as the host runs it, in a domain of its own (a start sets the add-in's shared state).</summary>
    Public Class CancelledStart
        Inherits MarshalByRefObject

        ''' <summary>The windows the start showed (the user cancels each), then the tabs the host shows.</summary>
        Public Function Run() As String()
            SM.RegDirectorySharingPath = ""
            Dim host As New ProjectHost.AddInHost(New MSProject.Application())
            Using answerer As New DialogAnswerer(Sub(f)
                                                     If TypeOf f Is DirectorySharing Then Click(f, "Button1_Cancel") Else f.DialogResult = DialogResult.No
                                                 End Sub),
                  window As New Form(), tabs As New TabControl()
                host.Load(GetType(Connect).Assembly.Location)
                For Each view In host.Ribbons
                    view.Show(tabs, window)
                Next
                Return answerer.Seen.Concat(tabs.TabPages.Cast(Of TabPage)().Select(Function(p) "tab:" & p.Text)).ToArray()
            End Using
        End Function
    End Class

    ''' <summary>
    ''' The task's context menu offers the entries whose getVisible holds for the task under the
    ''' cursor, asked each time it opens; an entry runs its handler: an empty task of a converted
    ''' project becomes a work task, whose menu then offers its works.
    ''' </summary>
    <Fact>
    Public Sub TaskContextMenuOffersTheEntriesForTheTaskUnderTheCursorAndRunsTheirHandlers()
        OpenExample(dir)
        App.ActiveProject.ProjectSummaryTask.Flag18 = True
        App.SelectTaskRow(2)
        Dim previous = Ribbon.myRibbon
        Using window As New Form(), tabs As New TabControl(), menu As New ContextMenuStrip()
            Try
                Dim view As New ProjectHost.RibbonView(New Ribbon())
                view.Show(tabs, window)
                Dim entries = Function()
                                  menu.Items.Clear()
                                  view.AddContextMenu("ContextMenuTask", menu.Items)
                                  Return menu.Items.Cast(Of ToolStripItem)().ToList()
                              End Function

                Dim offered = entries()
                Assert.Equal({"DALREBEX_CM_SMR_TaskConvertCell"}, offered.Select(AddressOf Id))
                offered(0).PerformClick()

                Assert.Equal(DALREBEX_Constants.Text29_SMR, App.ActiveProject.Tasks(2).Text29)
                Assert.Equal({"DALREBEX_CM_SMR_TaskCell"}, entries().Select(AddressOf Id))
            Finally
                Ribbon.myRibbon = previous
            End Try
        End Using
    End Sub

    ''' <summary>Converting the open project names the resources' contractor flag too, so it is found by that name.</summary>
    <Fact>
    Public Sub ConvertExistingProjectNamesTheResourcesContractorFlag()
        OpenExample(dir)
        Dim resource = App.ActiveProject.Resources(1)
        resource.Flag17 = True
        Using New DialogAnswerer(Sub(f) f.DialogResult = DialogResult.No)
            Call New Ribbon().Btn11_ConvertExistingToCP_Click(Nothing)
        End Using

        Dim flag = App.FieldNameToFieldConstant(ConstructionProject.My.Resources.DALREBEXLoc_strings.tmpl_CF_Flag17_Res, MSProject.PjFieldType.pjResource)
        Assert.Equal("Yes", resource.GetField(flag))
    End Sub

    ''' <summary>
    ''' In the resource sheet the unit button shows for a material resource under the cursor, not for
    ''' a work resource; OK in its window keeps the chosen unit in the resource, a change of the
    ''' project to be saved, and closes the window without an error (an answer ended by an error is
    ''' not listed in Seen).
    ''' </summary>
    <Fact>
    Public Sub UnitButtonFollowsTheResourceUnderTheCursorAndTheChosenUnitIsKept()
        OpenExample(dir)
        App.CustomFieldValueListAdd(MSProject.PjCustomField.pjCustomTaskText30, "т", "тонна")
        App.ViewApply("Resource Sheet")
        Using window As New Form(), tabs As New TabControl()
            Dim view As New ProjectHost.RibbonView(New DALREBEX_Ribbon())
            view.Show(tabs, window)
            Dim unitButton = Function(row As Integer)
                                 App.SelectRow(row, False)
                                 view.Invalidate()
                                 Return Buttons(tabs).SingleOrDefault(Function(b) Id(b) = "DALREBEX_BtnSetMatLabel")
                             End Function

            Assert.Null(unitButton(1))
            Using answerer As New DialogAnswerer(Sub(f)
                                                     Dim units = CType(f, SetResourceMaterialLabel).ListView1_MatLabels
                                                     units.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "т").Selected = True
                                                     Try
                                                         Click(f, "Button1_OK")
                                                     Finally
                                                         f.Close() ' a failing OK then fails the test instead of leaving the window open
                                                     End Try
                                                 End Sub)
                App.ActiveProject.Saved = True
                unitButton(2).PerformClick()
                Assert.Equal({"SetResourceMaterialLabel"}, answerer.Seen)
            End Using

            Assert.Equal("т", App.ActiveProject.Resources(2).MaterialLabel)
            Assert.False(App.ActiveProject.Saved)
        End Using
    End Sub

    ''' <summary>
    ''' The works' dialogs whose window is made as wide as their list and button panel open with
    ''' their buttons wholly shown: the subcontractor choice, the acts, the procurement manager
    ''' and the main-task choice.
    ''' </summary>
    <Theory>
    <InlineData(GetType(ChooseSubcontractor))>
    <InlineData(GetType(ActsManager))>
    <InlineData(GetType(ProcManager))>
    <InlineData(GetType(SetMainTask))>
    Public Sub WorksDialogsShowTheirButtons(dialog As Type)
        OpenExample(dir)
        Using f = CType(Activator.CreateInstance(dialog), Form)
            If TypeOf f Is ChooseSubcontractor Then CType(f, ChooseSubcontractor).pj = App.ActiveProject
            If TypeOf f Is SetMainTask Then CType(f, SetMainTask).SummaryTask = App.ActiveProject.Tasks(1)
            f.Show()
            System.Windows.Forms.Application.DoEvents()

            Assert.Empty(Descendants(f).OfType(Of Button)().Where(Function(b) Not Shown(b)).Select(Function(b) b.Name))
        End Using
    End Sub

#Region "Helpers"
    ''' <summary>The id the markup gives a ribbon or menu entry.</summary>
    Private Shared Function Id(item As ToolStripItem) As String
        Return CType(item.Tag, XElement).Attribute("id").Value
    End Function

    Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    ''' <summary>Whether the control lies wholly inside each of its containers.</summary>
    Private Shared Function Shown(c As Control) As Boolean
        Dim area = c.RectangleToScreen(c.ClientRectangle)
        Dim p = c.Parent
        While p IsNot Nothing
            If Not p.RectangleToScreen(p.ClientRectangle).Contains(area) Then Return False
            p = p.Parent
        End While
        Return True
    End Function

    ''' <summary>The buttons the ribbon shows on its tabs.</summary>
    Private Shared Function Buttons(tabs As TabControl) As IEnumerable(Of ToolStripItem)
        Return tabs.TabPages.Cast(Of TabPage)().SelectMany(Function(p) p.Controls(0).Controls(0).Controls.Cast(Of Control)()).
            SelectMany(Function(g) g.Controls.OfType(Of ToolStrip)()).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)())
    End Function
    ''' <summary>Each link as successor&lt;predecessor and type.</summary>
    Private Shared Function Links(p As MSProject.Project) As String()
        Return p.Tasks.Cast(Of MSProject.Task)().SelectMany(Function(t) t.TaskDependencies.Cast(Of MSProject.TaskDependency)().
            Select(Function(d) CStr(t.Name) & "<" & CStr(d.From.Name) & " " & d.Type.ToString())).OrderBy(Function(s) s).ToArray()
    End Function

    ''' <summary>Plays an SMTP server for one message; gives the commands and data it received.</summary>
    Private Shared Function ReceiveMail(listener As TcpListener) As String
        Dim received As New Text.StringBuilder
        Using client = listener.AcceptTcpClient(), stream = client.GetStream(),
              reader As New StreamReader(stream), writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
            writer.WriteLine("220 localhost")
            Dim inData = False
            Do
                Dim line = reader.ReadLine()
                If line Is Nothing Then Exit Do
                received.AppendLine(line)
                If inData Then
                    If line = "." Then inData = False : writer.WriteLine("250 queued")
                ElseIf line.StartsWith("DATA") Then
                    inData = True : writer.WriteLine("354 go on")
                ElseIf line.StartsWith("QUIT") Then
                    writer.WriteLine("221 bye") : Exit Do
                Else
                    writer.WriteLine("250 ok")
                End If
            Loop
        End Using
        Return received.ToString()
    End Function
#End Region
End Class
