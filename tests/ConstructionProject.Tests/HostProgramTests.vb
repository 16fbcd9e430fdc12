Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' Jobs that rest on the host program and the outside libraries as the add-in reaches them: task
''' links through the MPXJ formats, mail through the SMTP client.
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
                                                      If TypeOf f Is SelectSchema Then CType(f, SelectSchema).tsbSendSchema.PerformClick() Else f.DialogResult = DialogResult.OK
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

#Region "Helpers"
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
