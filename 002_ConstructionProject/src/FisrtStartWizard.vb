' Shows a first-start window with two choices, a blank project from a template or a demo project,
' drawn as two grid rows whose header cells paint a bold title above their text. Choosing a row,
' by the OK button or by activating it, creates a project through the interop application. For the
' demo it also merges schema definitions from a zip archive into the main schema XML file. Loading
' the form merges a bundled sample archive the same way, replacing same-ID schemas without asking.
' Archive and template paths are resolved beside the running assembly, and the do-not-show
' checkbox is written back to the settings stores on closing, only when it changed.
Imports WinFrame.WinGrid
Imports WinFrame.WinGrid.Rendering
Imports WinFrame.WinGrid.Specialized
Imports System.Xml
Imports Ionic.Zip

Public Class FisrtStartWizard
    ''' <summary>
    ''' Builds the two choice rows, restores the checkbox from settings, and sizes the window and
    ''' splitter from the primary screen's working area and the current DPI.
    ''' </summary>
    Public Sub New()

        ' Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FisrtStartWizard))
        Dim defaultFont As Font = New System.Drawing.Font(SystemFonts.DefaultFont.FontFamily, 10)
        ' The first row's body text uses the 10 pt font and the second row's uses the 8 pt one;
        ' the header title is drawn separately at 12 pt by GridHeaderCell. String.Format puts
        ' vbNewLine wherever {0} appears in each resource text.
        Dim defaultBoldFont As Font = New System.Drawing.Font(SystemFonts.DefaultFont.FontFamily, 8)

        Dim row As New GridRow
        row.Cells.AddRange({New GridCell(My.Resources.DALREBEX_Resources.FS_NewProject),
                            New GridHeaderCell With {.Header = My.Resources.DALREBEXLoc_strings.FSW_NewPj_Header, .Font = defaultFont, .Text = String.Format(My.Resources.DALREBEXLoc_strings.FSW_NewPj_Content, vbNewLine)}})
        row.Height = 170
        ' These Tag strings are what LoadSelected matches on, so renaming one means changing the
        ' matching Case as well.
        row.Tag = "NewPj"
        Dim row2 As New GridRow
        row2.Cells.AddRange({New GridCell(My.Resources.DALREBEX_Resources.FS_DemoProject),
                            New GridHeaderCell With {.Header = My.Resources.DALREBEXLoc_strings.FSW_NewPj_DemoPjHeader, .Font = defaultBoldFont, .Text = String.Format(My.Resources.DALREBEXLoc_strings.FSW_NewPj_DemoPjContent, vbNewLine)}})
        row2.Height = 170
        row2.Tag = "Demo"
        MainGrid.Rows.AddRange({row, row2})

        CheckBox1_DoNotShow.Checked = SM.Not_ShowFirstStartScreen

        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.SplitContainer1.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit

        Dim screenRect As Rectangle = Windows.Forms.Screen.PrimaryScreen.WorkingArea
        ' Example: a 1920x1040 working area gives a maximum size of 1320x640.
        Me.MaximumSize = New Size(screenRect.Width - 600, screenRect.Height - 400)
        ' With AutoScaleMode set to Dpi, CurrentAutoScaleDimensions.Width is the screen DPI. At 96
        ' DPI a 1920-wide screen gives 1920*96/240 = 768; at 144 DPI it gives 1152.
        Me.MinimumSize = New Size(CInt(screenRect.Width * CurrentAutoScaleDimensions.Width / 240.0), 383)
        ' Keeps the splitter bar plus the right panel's minimum width, scaled from 96 DPI, at the
        ' right edge. Example: width 800, splitter 4, Panel2MinSize 196 gives 800-200 = 600 at 96
        ' DPI and 800-300 = 500 at 144 DPI.
        Me.SplitContainer1.SplitterDistance = Me.SplitContainer1.Width - (Me.SplitContainer1.SplitterWidth + Me.SplitContainer1.Panel2MinSize) * Me.CurrentAutoScaleDimensions.Width / 96

        Me.Text = String.Format("{0}, {1}", Me.ProductName, My.Resources.DALREBEXLoc_strings.FSW_Tittle)
    End Sub

    Private Sub Button1_Close_Click(sender As Object, e As EventArgs) Handles Button1_Close.Click
        Me.Close()
    End Sub

    Private Sub CloseForm(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Settings are touched only when the checkbox differs from the stored value, so closing
        ' without a change does no disk work.
        If Not SM.Not_ShowFirstStartScreen = CheckBox1_DoNotShow.Checked Then
            Me.Cursor = Cursors.WaitCursor
            Try
                ' The value is stored as the text "True" or "False" from Boolean.ToString.
                SM.settingsStoreManager.SetItem("Not_ShowFirstStartScreen", CheckBox1_DoNotShow.Checked.ToString)
                SM.settingsStoreManager.Save()
                SM.usersSettingsStoreManager.Save()
                ' Both stores are saved first and only then reloaded, so the reload reads back
                ' what was just written.
                SM.settingsStoreManager.Load()
                SM.usersSettingsStoreManager.Load()
            Catch ex As Exception
            End Try
            ' Runs even after a failed save, because the empty Catch swallows the error, so the
            ' cursor never stays as the wait cursor.
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Merges every Schema from a zip archive's ExcelSchemas.xml into the main schema file, copies
    ''' the templates those schemas name into the template folder, and rewrites their paths. An
    ''' empty path does nothing. isReplace set to True overwrites same-ID schemas without asking.
    ''' </summary>
    Private Shared Sub LoadOF(filePath As String, Optional isReplace As Boolean = False)
        If Not String.IsNullOrEmpty(filePath) Then
            Try
                'создаем временную папку. задействуем Guid, чтобы не тележно было искать
                Dim tempDir As String = String.Format("{0}\{1}", SM.SchemaImportExportFolder, Guid.NewGuid.ToString)
                ' A fresh GUID name makes a clash unlikely; the delete only clears a leftover
                ' folder of the same name.
                If IO.Directory.Exists(tempDir) Then IO.Directory.Delete(tempDir, True)
                IO.Directory.CreateDirectory(tempDir)

                'распаковываем архив во временную папку
                Dim readOptions = New ReadOptions() With {.Encoding = System.Text.Encoding.GetEncoding("cp866")}
                Using zip As ZipFile = ZipFile.Read(filePath, readOptions)
                    zip.ExtractAll(tempDir, ExtractExistingFileAction.OverwriteSilently)
                End Using

                'проверяем, чтобы был файл конфигурации: ExcelSchemas.xml
                Dim configOFfilePath As String = String.Format("{0}\{1}.xml", tempDir, "ExcelSchemas")
                ' Without ExcelSchemas.xml in the archive root, the temp folder is removed and the
                ' main file is left untouched.
                If (Not IO.File.Exists(configOFfilePath)) Then
                    MessageBox.Show(My.Resources.messages.SelectSchema_ConfigNotExists, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    If IO.Directory.Exists(tempDir) Then IO.Directory.Delete(tempDir, True)
                    Exit Sub
                End If

                'открываем основной файл конфигурации
                Dim xml As New XmlDocument
                Dim mainConfigFile As String = SM.ExcelSchemasPath
                ' A missing main file is treated as an empty Schemas root, so the first import
                ' creates it on save.
                If (ConfigManager.IsFileExist(mainConfigFile, "ExcelSchemas")) Then
                    ConfigManager.LoadXmlDoc(mainConfigFile, "ExcelSchemas", xml)
                Else
                    xml.LoadXml("<Schemas></Schemas>")
                End If

                'открываем файл конфигурации загружаемого ОФ для переноса его настроек в основной файл
                Dim loadedFileConfig As New XmlDocument
                loadedFileConfig.Load(configOFfilePath)

                ' "//Schema" finds Schema nodes at any depth in the imported file, while the
                ' lookup below checks only direct children of the main file's root.
                For Each schemaNode As XmlNode In loadedFileConfig.SelectNodes("//Schema")
                    Dim SchemaID As String = schemaNode.Attributes("ID").Value
                    Dim curNode As XmlNode = xml.DocumentElement.SelectSingleNode(String.Format("Schema[@ID='{0}']", SchemaID))

                    If curNode Is Nothing Then
                        curNode = xml.ImportNode(schemaNode, True)
                        xml.DocumentElement.AppendChild(curNode)
                    Else
                        ' Cancel skips this schema, its templates included. Abort stops the loop,
                        ' but earlier merges are still saved. Ignore replaces this schema and all
                        ' later ones. Any other result replaces only this one.
                        If Not isReplace Then
                            Using ReplaceAll = New ReplaceAllDialog(String.Format(My.Resources.messages.ImportSchema_ReplaceSchema, SchemaID), My.Resources.strings.TurboPlanner)
                                Select Case ReplaceAll.ShowDialog
                                    Case System.Windows.Forms.DialogResult.Cancel
                                        'пропускаем текущую схему
                                        Continue For
                                    Case System.Windows.Forms.DialogResult.Abort
                                        'выходим
                                        Exit For
                                    ' isReplace is passed ByVal, so this lasts only for the rest
                                    ' of this call.
                                    Case System.Windows.Forms.DialogResult.Ignore
                                        'перезаписываем тек.схему и все последующие схемы. запоминаем, чтобы показать это диалоговое окно только один раз
                                        isReplace = True
                                End Select
                            End Using
                        End If
                        ' A replaced schema is removed and appended again, so it moves to the end
                        ' of the main root.
                        xml.DocumentElement.RemoveChild(curNode)
                        curNode = xml.ImportNode(schemaNode, True)
                        xml.DocumentElement.AppendChild(curNode)
                    End If

                    'копируем шаблон, назначенный в ОФ
                    Dim curSchemaTemplate = curNode.SelectSingleNode("Entity/Template")
                    If (curSchemaTemplate IsNot Nothing) Then
                        Dim curSchemaTemplatePath As String = curSchemaTemplate.Attributes("path").Value
                        ' Template paths are relative to the archive root. Example: "a.xlsx"
                        ' copies tempDir\a.xlsx to <template folder>\a.xlsx, overwriting any
                        ' existing file, and the attribute becomes that full target path.
                        Dim sourceTemlpateFile As String = String.Format("{0}\{1}", tempDir, curSchemaTemplatePath)
                        If String.IsNullOrEmpty(curSchemaTemplatePath) Then
                            ' An empty Template path leaves the Template element as it is.
                        ElseIf IO.File.Exists(sourceTemlpateFile) Then
                            Dim targetSchemaTemplateFile As String = String.Format("{0}\{1}", SM.SchemaTemplateFolder, curSchemaTemplatePath)
                            IO.File.Copy(sourceTemlpateFile, targetSchemaTemplateFile, True)
                            curSchemaTemplate.Attributes("path").Value = targetSchemaTemplateFile
                        Else
                            ' A named template missing from the archive turns the template off and
                            ' blanks its path rather than leaving a dangling reference.
                            curSchemaTemplate.Attributes("useTemplate").Value = False
                            curSchemaTemplate.Attributes("path").Value = ""
                        End If
                    End If

                    'копируем шаблон из ПБИ, назначенный в ОФ
                    Dim curSchemaTemplatePWBI = curNode.SelectSingleNode("Entity/TemplatePWBI")
                    If (curSchemaTemplatePWBI IsNot Nothing) Then
                        Dim curSchemaTemplatePWBIPath As String = curSchemaTemplatePWBI.Attributes("path").Value
                        ' Unlike the Template branch, the empty-path test comes before the source
                        ' path is built; an empty path leaves the node unchanged.
                        If Not String.IsNullOrEmpty(curSchemaTemplatePWBIPath) Then
                            Dim sourceTemlpateFile As String = String.Format("{0}\{1}", tempDir, curSchemaTemplatePWBIPath)
                            If IO.File.Exists(sourceTemlpateFile) Then
                                Dim targetSchemaTemplateFile As String = String.Format("{0}\{1}", SM.SchemaTemplateFolder, curSchemaTemplatePWBIPath)
                                IO.File.Copy(sourceTemlpateFile, targetSchemaTemplateFile, True)
                                curSchemaTemplatePWBI.Attributes("path").Value = targetSchemaTemplateFile
                            Else
                                curSchemaTemplatePWBI.Attributes("useTemplatePWBI").Value = False
                                curSchemaTemplatePWBI.Attributes("path").Value = ""
                            End If
                        End If
                    End If
                Next

                ' Saving happens once, after the loop, so a failure earlier in the loop leaves the
                ' main file as it was.
                ConfigManager.SaveXmlDoc(SM.ExcelSchemasPath, "ExcelSchemas", xml)

                ' A separate Try keeps a failed cleanup from reaching the error message below,
                ' since the merge is already saved.
                Try
                    If IO.Directory.Exists(tempDir) Then IO.Directory.Delete(tempDir, True)
                Catch ex As Exception
                    'если временная папка не удалилась, ошибку не выводим
                End Try
            Catch ex As Exception
                ' Any other failure, such as an unreadable archive or XML, is reported here
                ' instead of reaching the caller.
                Misc.ShowExtError("", ex.ToString)
            End Try
        End If
    End Sub

    Private Sub FisrtStartWizard_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Every time the form loads, the bundled sample archive is merged with isReplace True,
            ' so its schemas overwrite same-ID ones silently. If the path cannot be resolved,
            ' GetHelpPath returns "" and LoadOF does nothing.
            LoadOF(DALREBEX_Help.GetHelpPath(My.Resources.strings.CP_SampleReports_for_usual_project), True)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        If MainGrid.SelectedElements.Count > 0 Then
            ' Only the first selected element is used, cast to a row.
            LoadSelected(DirectCast(MainGrid.SelectedElements(0), GridRow))
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handler runs when a row is activated, not on every selection change.
    ''' </summary>
    Private Sub MainGrid_SelectionChanged(sender As Object, e As GridRowEventArgs) Handles MainGrid.RowActivated
        If (e.Row IsNot Nothing) Then
            LoadSelected(e.Row)
        End If
    End Sub

    Private Sub LoadSelected(rw As GridRow)
        ' Rows whose Tag matches neither case do nothing.
        Select Case rw.Tag
            Case "NewPj"
                Try
                    Dim templateF As String = DALREBEX_Help.GetHelpPath(String.Format("Help\{0}.mpt", My.Resources.DALREBEXLoc_strings.tmpl_RealProjectTemplate))
                    PPInterop.application.FileNew(Template:=templateF)
                Catch ex As Exception
                    Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.FSW_Ex_FailedNewPj)
                End Try
            Case "Demo"
                Try
                    Dim templateF As String = DALREBEX_Help.GetHelpPath(My.Resources.strings.CP_SampleLocation)
                    PPInterop.application.FileNew(Template:=templateF)
                    ' The sample export forms are merged without isReplace, so a same-ID schema
                    ' already present, for example from the form's Load, prompts the user.
                    LoadOF(DALREBEX_Help.GetHelpPath(My.Resources.strings.CP_SampleExFormLocation))
                Catch ex As Exception
                    Misc.ShowException(ex, My.Resources.DALREBEXLoc_strings.FSW_NewPj_Header)
                End Try
        End Select
    End Sub


End Class

''' <summary>
''' A grid cell that draws a bold title strip over the normal cell text; the title is held apart
''' from the cell text.
''' </summary>
Class GridHeaderCell
    Inherits GridCell
    Public Sub New()
        m_header = String.Empty
    End Sub

    Public Sub New(ByVal text As String)
        MyBase.New(text)
        m_header = String.Empty
    End Sub

    Private m_header As String
    Public Property Header() As String
        Get
            Return m_header
        End Get
        Set(ByVal value As String)
            ' Nothing is normalised to an empty string, so the getter never returns Nothing and
            ' comparisons stay simple.
            If value Is Nothing Then value = String.Empty
            ' A redraw is requested only when the title actually changes.
            If (value <> m_header) Then
                m_header = value
                RedrawNeeded()
            End If
        End Set
    End Property

    Protected Overloads Overrides Sub Draw(ByVal context As RenderingContext,
                                           ByVal rowFont As Font,
                                           ByVal rowSelected As Boolean,
                                           ByVal textFormat As TextFormattingInformation)
        MyBase.Draw(context, rowFont, rowSelected, textFormat)
        Using font As New Font(Me.Font.FontFamily, 12, FontStyle.Bold)
            ' The title is inset 2 pixels on the left, top and right, is one line of the 12 pt
            ' bold font high, and uses a fixed blue colour. The font is disposed after each draw.
            IndependentText.DrawText(context.Graphics, Me.Header, font, New Rectangle(Me.Bounds.X + 2, Me.Bounds.Y + 2, Me.Bounds.Width - 4, font.Height), textFormat, Color.FromArgb(64, 121, 179))
        End Using
    End Sub
End Class

Public Class DALREBEX_Help

    ''' <summary>
    ''' Resolves a file name relative to the folder of the executing assembly.
    ''' </summary>
    Public Shared Function GetHelpPath(ByVal HelpFile As String) As String
        Try
            Dim Asm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
            ' CodeBase is a file URI; LocalPath turns it into an ordinary file-system path before
            ' the directory is taken.
            Dim uri As New System.Uri(Asm.CodeBase)
            Return IO.Path.Combine(IO.Path.GetDirectoryName(uri.LocalPath), HelpFile)
        Catch ex As Exception
            ' Any failure yields an empty string, which LoadOF treats as nothing to import.
            Return ""
        End Try
    End Function

End Class
