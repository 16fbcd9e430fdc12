' Shows the saved export schemas in a grid and packs the ticked ones, with their template files,
' into one zip archive. On load, the form reads the schema config into xSchema and fills one grid
' row per Schema node. On export, each ticked row's ID is looked up in xSchema and a deep copy is
' added to a new Schemas document. Referenced template files are copied into a staging folder
' named by a new GUID, and their paths are rewritten to bare file names. That XML and every staged
' file are then zipped, and the staging folder is deleted in Finally.
Imports System
Imports System.IO
Imports System.Xml
Imports Ionic.Zip

Public Class ExportSchema

    ''' <summary>
    ''' Full schema list filled in the Load handler; the export handler looks schemas up here by ID,
    ''' so Load must run first.
    ''' </summary>
    Dim xSchema As New XmlDocument

    Private Sub ExportSchema_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The date is in yyyyMMdd form, so a second export on the same day proposes the same name
        ' and leads to the replace prompt.
        tbName.Text = String.Format("Exported_{0}", DateTime.Now.ToString("yyyyMMdd"))
        tbPath.Text = SM.SchemaImportExportFolder
        fbd.SelectedPath = SM.SchemaImportExportFolder

        Dim excelSchemasPath = SM.ExcelSchemasPath
        ' Without a config file an empty Schemas root is used, so the grid gets no rows and
        ' nothing can be exported.
        If ConfigManager.IsFileExist(excelSchemasPath, "ExcelSchemas") Then
            ConfigManager.LoadXmlDoc(excelSchemasPath, "ExcelSchemas", xSchema)
        Else
            xSchema.LoadXml("<Schemas></Schemas>")
        End If

        ' Assumes each Schema node has an ID attribute and an Entity child.
        For Each xSchem As XmlNode In xSchema.SelectNodes("//Schema")
            Dim index As Integer = dgvShemas.Rows.Add()
            dgvShemas.Rows(index).Cells(ID.Name).Value = xSchem.Attributes("ID").Value

            Dim xEntity As XmlNode = xSchem.SelectSingleNode("Entity")
            Dim xByRequest As XmlNode = xEntity.SelectSingleNode("BulkExport/ByRequest")
            ' Yes or No comes only from whether a BulkExport/ByRequest node exists, not from its
            ' content.
            dgvShemas.Rows(index).Cells(Sync.Name).Value = IIf(xByRequest IsNot Nothing, My.Resources.strings.Common_Yes, My.Resources.strings.Common_No)

            Dim xIsReport As XmlNode = xEntity.SelectSingleNode("IsReport")
            ' As above, only the presence of an IsReport node matters.
            dgvShemas.Rows(index).Cells(IsReport.Name).Value = IIf(xIsReport IsNot Nothing, My.Resources.strings.Common_Yes, My.Resources.strings.Common_No)
        Next

    End Sub

    Private Sub bPath_Click(sender As Object, e As EventArgs) Handles bPath.Click
        If fbd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tbPath.Text = fbd.SelectedPath
        End If
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Close()
    End Sub

    Private Sub bExport_Click(sender As Object, e As EventArgs) Handles bExport.Click
        ' A GUID-named subfolder gives each export its own staging area under the export folder.
        Dim sTempFolder As String = String.Format("{0}\{1}", SM.SchemaImportExportFolder, Guid.NewGuid())

        Try
            If Directory.Exists(sTempFolder) = True Then
                Directory.Delete(sTempFolder, True)
            End If
            Directory.CreateDirectory(sTempFolder)

            Dim xDocSchemas As New XmlDocument
            xDocSchemas.LoadXml("<Schemas></Schemas>")

            Dim resultExport As Boolean
            For Each row As DataGridViewRow In dgvShemas.Rows()
                ' An unticked cell holds Nothing, which CBool turns into False, so such rows are
                ' skipped.
                If CBool(row.Cells(colSelected.Name).Value) = True Then
                    Dim idSchema As String = CStr(row.Cells(ID.Name).Value)
                    Dim nodeSchema As XmlNode = xSchema.DocumentElement.SelectSingleNode(String.Format("Schema[@ID={0}]", ExchangeSchema.XPathLiteral(idSchema)))
                    ' A row whose ID matches no schema is skipped without notice and does not
                    ' count toward resultExport.
                    If nodeSchema IsNot Nothing Then

                        'добавляем выбранную конфигурацию в список для экспорта
                        nodeSchema = xDocSchemas.ImportNode(nodeSchema, True)
                        ' The imported deep copy belongs to xDocSchemas, so the path edits below
                        ' change only the exported copy, not xSchema.
                        xDocSchemas.DocumentElement.AppendChild(nodeSchema)

                        'Шаблон Excel формы
                        Dim xTemplate As XmlNode = nodeSchema.SelectSingleNode("Entity/Template")
                        ' The template is taken only when the useTemplate attribute exists and
                        ' parses as True; its path is relative to SchemaTemplateFolder.
                        If xTemplate IsNot Nothing AndAlso xTemplate.Attributes("useTemplate") IsNot Nothing AndAlso CBool(xTemplate.Attributes("useTemplate").Value) Then
                            Dim pathTemplate As String = String.Format("{0}\{1}", SM.SchemaTemplateFolder, xTemplate.Attributes("path").Value)
                            If File.Exists(pathTemplate) Then
                                Dim fileName As String = SM.GetFileName(pathTemplate)
                                Dim pathFileDestination As String = String.Format("{0}\{1}", sTempFolder, fileName)
                                ' When several schemas share one template file, it is copied once
                                ' and each path is set to the bare name of the root-level archive
                                ' entry.
                                If Not File.Exists(pathFileDestination) Then
                                    File.Copy(pathTemplate, pathFileDestination)
                                End If
                                xTemplate.Attributes("path").Value = fileName
                            Else
                                ' A missing template file does not stop the export; the copy is
                                ' just marked as not using a template and its path is cleared.
                                xTemplate.Attributes("useTemplate").Value = False
                                xTemplate.Attributes("path").Value = ""
                            End If
                        End If

                        'Шаблон PowerBI отчета
                        Dim xPBITemplate = nodeSchema.SelectSingleNode("Entity/TemplatePWBI")
                        ' The PowerBI template follows the same rules as the Excel template above.
                        If xPBITemplate IsNot Nothing AndAlso xPBITemplate.Attributes("useTemplatePWBI") IsNot Nothing AndAlso CBool(xPBITemplate.Attributes("useTemplatePWBI").Value) Then

                            Dim pathPBITemplate = String.Format("{0}\{1}", SM.SchemaTemplateFolder, xPBITemplate.Attributes("path").Value)
                            If File.Exists(pathPBITemplate) Then
                                Dim fileName As String = SM.GetFileName(pathPBITemplate)
                                Dim pathFileDestination As String = String.Format("{0}\{1}", sTempFolder, fileName)
                                If Not File.Exists(pathFileDestination) Then
                                    File.Copy(pathPBITemplate, pathFileDestination)
                                End If
                                xPBITemplate.Attributes("path").Value = fileName
                            Else
                                xPBITemplate.Attributes("useTemplatePWBI").Value = False
                                xPBITemplate.Attributes("path").Value = ""
                            End If

                        End If

                        ' Becomes True once at least one ticked row matched a schema; it stays
                        ' False when nothing was ticked or no ID matched.
                        resultExport = True

                    End If

                End If
            Next

            If resultExport = False Then
                MessageBox.Show(My.Resources.messages.ExportSchema_NotSelected, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            Dim archiveName As String = String.Format("{0}\{1}.zip", tbPath.Text, tbName.Text)
            If File.Exists(archiveName) Then
                If MessageBox.Show(String.Format(My.Resources.messages.ExportSchema_ReplaceFile, tbName.Text), My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Return
                End If
                ' If the user declines the replace prompt, the handler returns, but Finally still
                ' removes the staging folder.
                File.Delete(archiveName)
            End If

            'сохраняем файл схем во временную папку
            xDocSchemas.Save(String.Format("{0}\{1}.xml", sTempFolder, "ExcelSchemas"))
            'создаем архив в папке назначения
            Using zip = New ZipFile(System.Text.Encoding.UTF8)
                ' The folder now holds the ExcelSchemas.xml saved just above plus every copied
                ' template, and each becomes an entry named by its file name.
                For Each filePath As String In Directory.GetFiles(sTempFolder)
                    Using fileReader As FileStream = File.OpenRead(filePath)
                        Dim memStream As New MemoryStream()
                        memStream.SetLength(fileReader.Length)
                        fileReader.Read(memStream.GetBuffer(), 0, Fix(fileReader.Length))
                        memStream.Seek(0, SeekOrigin.Begin)
                        zip.AddEntry(SM.GetFileName(filePath), memStream)

                        zip.Save(archiveName)
                        memStream.Close()
                    End Using

                Next
            End Using

            MessageBox.Show(My.Resources.messages.ExportSchema_ExportSuccessfully, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Information)

            Close()

        Catch ex As Exception
            ' On any error, the message is shown and the form stays open; the staging folder is
            ' still removed below.
            ShowExtError("", ex.ToString)
        Finally
            ' Finally runs on every exit, including both early Returns, so no staging folder is
            ' left behind.
            If Directory.Exists(sTempFolder) = True Then
                Directory.Delete(sTempFolder, True)
            End If

        End Try

    End Sub

End Class
