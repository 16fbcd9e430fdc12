''' <summary>
''' Moves project data between the running MS Project instance and the MPXJ library, in both
''' directions, through five registered callbacks. The exports first get an MPXJ copy of the active
''' project from ReadActiveProjectAsMPXJ, which saves a temporary .mpp copy and parses it, and then
''' write MPX or MSPDI XML to a file the user picks. The imports read a Primavera PM file, a P6
''' database through the P6DBConnect dialog, or any other file MPXJ accepts. WriteXMLpj then turns
''' the result into MSPDI XML in the temp folder, and MS Project opens that file. The import and
''' conversion paths clear the shared SimpleLogger singleton first, log read failures into it, and
''' show it only when it holds errors.
''' </summary>
Class ImpExp
    Inherits TPModule
    Public Overrides ReadOnly Property Name As String
        Get
            Return "Import Export to other formats"
        End Get
    End Property
    Public Overrides Function Init() As Boolean
        ' The two False arguments are passed the same way for all five keys, and Init always
        ' reports success.
        CallbackRegistrator.RegisterCallback("EXP_MPX", AddressOf SaveAsMPX, False, False)
        CallbackRegistrator.RegisterCallback("EXP_MSPDI", AddressOf SaveAsMSPDI, False, False)
        CallbackRegistrator.RegisterCallback("IMP_PRIMAVERA_FILE", AddressOf ReadPMfile, False, False)
        CallbackRegistrator.RegisterCallback("IMP_PRIMAVERA_DB", AddressOf ReadPMdb, False, False)
        CallbackRegistrator.RegisterCallback("IMP_OTHERS", AddressOf ReadOthers, False, False)
        Return True
    End Function

    Private Shared Sub SaveAsMPX(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        ' Nothing comes back when no project is open, when the user declines to save it, or when
        ' conversion fails. In each of those cases no dialog appears.
        Dim pj = ReadActiveProjectAsMPXJ()
        If pj IsNot Nothing Then
            Try
                Using saveDlg = New SaveFileDialog
                    saveDlg.Filter = "mpx files (*.mpx)|*.mpx|All files (*.*)|*.*"
                    saveDlg.Title = My.Resources.Strings.IMPEX_MPXJsave
                    saveDlg.InitialDirectory = SM.ProjPortfolioFolder
                    ' The suggested name is the stem of the path kept in the MPXJ properties, so
                    ' "D:\p\Site.mpp" proposes "Site".
                    saveDlg.FileName = System.IO.Path.GetFileNameWithoutExtension(pj.getProjectProperties.getProjectFilePath)
                    If saveDlg.ShowDialog = DialogResult.OK Then
                        Dim xmlFile = saveDlg.FileName
                        Dim wr = New net.sf.mpxj.mpx.MPXWriter
                        ' The locale comes from SM.Language, the same one ReadOthers gives
                        ' MPXReader, so exported MPX text reads back with matching formats.
                        wr.setLocale(New java.util.Locale(SM.Language))
                        wr.write(pj, xmlFile)
                    End If
                End Using

            Catch ex As Exception
                ' Errors from the dialog and from the writer both end up here with the full
                ' exception text.
                Misc.ShowExtError("", ex.ToString)
            End Try
        End If
    End Sub
    Private Shared Sub SaveAsMSPDI(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Dim pj = ReadActiveProjectAsMPXJ()
        If pj IsNot Nothing Then
            Try
                Using saveDlg = New SaveFileDialog
                    saveDlg.Filter = "xml files (*.xml)|*.xml|All files (*.*)|*.*"
                    saveDlg.Title = My.Resources.Strings.IMPEX_MPXJsave
                    saveDlg.InitialDirectory = SM.ProjPortfolioFolder
                    saveDlg.FileName = System.IO.Path.GetFileNameWithoutExtension(pj.getProjectProperties.getProjectFilePath)
                    If saveDlg.ShowDialog = DialogResult.OK Then
                        ' Progress is shown only once a file is chosen. The status bar is reset
                        ' after the Try, so it is cleared on success, failure and cancel alike.
                        DALREBEX_Main.ShowProgress(My.Resources.Messages.IPMEX_WritingXML)
                        WriteXMLpj(saveDlg.FileName, pj)
                    End If
                End Using
            Catch ex As Exception
                Misc.ShowExtError("", ex.ToString)
            End Try
            PPInterop.application.ActiveProject.Application.StatusBar = False
        End If
    End Sub

    Private Shared Sub ReadOthers(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim sl = Singleton(Of SimpleLogger).Instance
            sl.ClearLog()
            Dim pj As net.sf.mpxj.ProjectFile = Nothing
            Using dlg = New OpenFileDialog
                dlg.InitialDirectory = SM.ProjPortfolioFolder
                If dlg.ShowDialog = DialogResult.OK Then
                    Dim fileName = dlg.FileName
                    DALREBEX_Main.ShowProgress(My.Resources.Messages.IPMEX_WritingXML)
                    Try
                        ' Only the ".mpx" extension gets the locale-aware MPX reader. Every other
                        ' file goes to UniversalProjectReader, which picks the format from the
                        ' file itself.
                        If System.IO.Path.GetExtension(fileName) = ".mpx" Then
                            Dim reader = New net.sf.mpxj.mpx.MPXReader()
                            reader.setLocale(New java.util.Locale(SM.Language))
                            pj = reader.read(fileName)
                        Else
                            Dim rdr = New net.sf.mpxj.reader.UniversalProjectReader()
                            pj = rdr.read(fileName)
                        End If
                    Catch ex As Exception
                        ' After a read failure pj stays Nothing, so the conversion below is
                        ' skipped and the logged error surfaces through sl.Show.
                        SimpleLogger.SingleInst.Log(New ErrorEntry($"Faied to open file: Error - '{ ex.Message }'", fileName), "IMPEXP")
                    End Try
                    If pj IsNot Nothing Then
                        Dim tmpPath = System.IO.Path.GetTempPath
                        Dim nw = Now
                        ' The hour and minute are appended without padding, so a project at
                        ' "D:\p\Site.mpp" converted at 14:05 becomes "<temp>Site_145.xml".
                        ' GetTempPath already ends with a separator.
                        Dim xmlFile = $"{tmpPath }{System.IO.Path.GetFileNameWithoutExtension(pj.getProjectProperties.getProjectFilePath)}_{nw.Hour}{nw.Minute}.xml"
                        DALREBEX_Main.ShowProgress(My.Resources.Messages.IPMEX_WritingXML)
                        WriteXMLpj(xmlFile, pj)
                        ' Passing "MSProject.xml" as the format argument makes MS Project parse
                        ' the temp file as MSPDI XML.
                        PPInterop.application.FileOpenEx(xmlFile, , , , , , , , , "MSProject.xml")
                    End If
                End If
            End Using
            If sl.HasErrors Then
                sl.Show()
            End If
        Catch
            ' Any failure outside the inner read, including opening the XML, shows only a generic
            ' message without exception details.
            MsgBox(My.Resources.Messages.IMPEX_failedtoloadfile)
        End Try
        PPInterop.application.ActiveProject.Application.StatusBar = False
    End Sub
    Private Shared Sub WriteXMLpj(ByVal pjXmlFile As String, ByVal pj As net.sf.mpxj.ProjectFile)
        Dim xmlWriter = New net.sf.mpxj.mspdi.MSPDIWriter()
        ' Timephased data is included, so assignment distributions survive the trip into MS
        ' Project.
        xmlWriter.setWriteTimephasedData(True)
        xmlWriter.write(pj, pjXmlFile)
    End Sub
    Private Shared Sub ReadPMdb(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim sl = Singleton(Of SimpleLogger).Instance
            sl.ClearLog()
            ' The dialog handles the connection itself and exposes the loaded project as pj. pj
            ' stays Nothing when nothing was loaded, and then the XML step is skipped.
            Using dlg = New P6DBConnect()
                dlg.ShowDialog()
                If dlg.pj IsNot Nothing Then
                    Dim tmpPath = System.IO.Path.GetTempPath
                    Dim nw = Now
                    Dim xmlFile = $"{tmpPath }{System.IO.Path.GetFileNameWithoutExtension(dlg.pj.getProjectProperties.getProjectFilePath)}_{nw.Hour}{nw.Minute}.xml"
                    DALREBEX_Main.ShowProgress(My.Resources.Messages.IPMEX_WritingXML)
                    WriteXMLpj(xmlFile, dlg.pj)
                    PPInterop.application.FileOpenEx(xmlFile, , , , , , , , , "MSProject.xml")
                End If
            End Using
            If sl.HasErrors Then
                sl.Show()
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
        PPInterop.application.ActiveProject.Application.StatusBar = False
    End Sub

    Private Shared Sub ReadPMfile(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim sl = Singleton(Of SimpleLogger).Instance
            sl.ClearLog()
            Dim pj As net.sf.mpxj.ProjectFile = Nothing
            Using dlg = New OpenFileDialog
                dlg.Filter = "xml files (*.xml)|*.xml|All files (*.*)|*.*"
                dlg.InitialDirectory = SM.ProjPortfolioFolder
                If dlg.ShowDialog = DialogResult.OK Then
                    Dim fileName = dlg.FileName
                    DALREBEX_Main.ShowProgress(My.Resources.Messages.IPMEX_WritingXML)
                    Try
                        ' This reader expects Primavera PMXML, which is why the dialog filter
                        ' defaults to xml.
                        Dim rdr = New net.sf.mpxj.primavera.PrimaveraPMFileReader()
                        pj = rdr.read(fileName)
                    Catch ex As Exception
                        SimpleLogger.SingleInst.Log(New ErrorEntry($"Faied to read PM file: Error - '{ ex.Message }'", fileName), "IMPEXP")
                    End Try
                    If pj IsNot Nothing Then
                        Dim tmpPath = System.IO.Path.GetTempPath
                        Dim nw = Now
                        Dim xmlFile = $"{tmpPath }{System.IO.Path.GetFileNameWithoutExtension(pj.getProjectProperties.getProjectFilePath)}_{nw.Hour}{nw.Minute}.xml"
                        DALREBEX_Main.ShowProgress(My.Resources.Messages.IPMEX_WritingXML)
                        WriteXMLpj(xmlFile, pj)
                        PPInterop.application.FileOpenEx(xmlFile, , , , , , , , , "MSProject.xml")
                    End If
                End If
            End Using
            If sl.HasErrors Then
                sl.Show()
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
        PPInterop.application.ActiveProject.Application.StatusBar = False
    End Sub

    Public Shared Function ReadActiveProjectAsMPXJ() As net.sf.mpxj.ProjectFile
        Dim pj As net.sf.mpxj.ProjectFile = Nothing
        Try
            Dim prj = PPInterop.application.ActiveProject
            ' With no open project the method returns before touching the logger or creating any
            ' file.
            If prj Is Nothing Then
                Return Nothing
            End If
            Dim sl = Singleton(Of SimpleLogger).Instance
            sl.ClearLog()
            Dim fileName = prj.FullName
            Dim tmpPath = System.IO.Path.GetTempPath
            Dim nw = Now
            ' The name has the form "<temp><project>_<hour><minute>.mpp", the same pattern the
            ' imports use for XML.
            Dim tmpFile = $"{tmpPath }{prj.Project}_{nw.Hour}{nw.Minute}.mpp"


            Try
                If Not prj.Saved Then
                    ' For an unsaved project the user is asked to save. Answering No exits the
                    ' Try, so pj stays Nothing, while Finally still restores the flag.
                    If MessageBox.Show(String.Format(My.Resources.Messages.Save_project_before), My.Resources.Strings.EXPto, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                        PPInterop.application.FileSave()
                    Else
                        Exit Try
                    End If
                End If
                ' Recalculation prompts are suppressed for the whole save-as, reopen and close
                ' sequence. Finally turns them back on even if a step throws.
                DALREBEX_Handlers.PromtForProjectRecalculate = False
                ' After FileSaveAs the active project is the temporary copy, so prj is fetched
                ' again to refer to that copy.
                PPInterop.application.FileSaveAs(tmpFile, Microsoft.Office.Interop.MSProject.PjFileFormat.pjMPP)
                prj = PPInterop.application.ActiveProject
                Try
                    ' Reopening the original keeps the user's project open. A failure here is only
                    ' logged, and the conversion still goes ahead.
                    PPInterop.application.FileOpenEx(fileName)
                Catch ex As Exception
                    SimpleLogger.SingleInst.Log(New ErrorEntry($"Faied to reopen", fileName), "IMPEXP")
                End Try
                ' The copy is activated and closed without saving so MS Project releases the file
                ' before it is parsed and deleted.
                prj.Activate()
                PPInterop.application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave)
                pj = MJ.ReadMPP(tmpFile)
                ' A Nothing result is logged under the temporary project's name and leaves pj as
                ' Nothing for the caller.
                If pj Is Nothing Then
                    SimpleLogger.SingleInst.Log(New ErrorEntry($"Failed convert active project to MPXJ", prj.FullName), "IMPEXP")
                    Exit Try
                End If

            Catch ex As Exception
                SimpleLogger.SingleInst.Log(New ErrorEntry($"Failed convert active project to MPXJ", ex.Message), "IMPEXP")
            Finally
                DALREBEX_Handlers.PromtForProjectRecalculate = True
                ' The temporary .mpp file is removed whether the conversion succeeded or not.
                If IO.File.Exists(tmpFile) Then IO.File.Delete(tmpFile)
            End Try
            ' Errors logged during the conversion, including a failed reopen, are shown before pj
            ' is returned, and pj may still be valid.
            If sl.HasErrors Then
                sl.Show()
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
        Return pj
    End Function

End Class
