Imports Microsoft.Office.Interop

Friend Class ApplicationHelper
    Delegate Sub ActionDelegate(proj As MSProject.Project)

    ''' <summary>
    ''' Подразумевается, что в любом случае проект необходимо закрыть после взаимодействия с ним
    ''' Если взаимодействие было через открытие файла через интерфейс, его необходимо закрыть
    ''' Если взаимодействие было с активным проектом, проект не закрывается после взаимодедйствия
    ''' Предварительно фиксируется список проектов.
    ''' Если с этим списком проектов после взаимодействия работать с проектом не разрешено, метод считается выполненным с ошибкой
    ''' </summary>
    Friend Shared Function InteractWithProject(ByVal projectAction As ActionDelegate, ByVal filePath As String, Optional ByVal save As Boolean = False) As Boolean
        ' The result stays True unless opening fails or a requested save is refused.
        InteractWithProject = True
        Dim ProjectCount As Integer = PPInterop.application.Projects.Count
        Dim ActiveProject As MSProject.Project = PPInterop.application.ActiveProject
        ' An exception from projectAction still propagates, but the project is closed or
        ' reactivated, the flags are reset and this state is restored in the Finally blocks.
        Dim state As AppState = AppState.Disable(False, True, False)

        Try
            If OpenFile(filePath) Then
                Try
                    projectAction.Invoke(PPInterop.application.ActiveProject)

                    If save Then
                        ' A read-only project is not saved; the result becomes False, but it is still
                        ' closed or reactivated below.
                        If Not PPInterop.application.ActiveProject.ReadOnly Then
                            ' This flag stays True through the close below and is cleared only after it.
                            SyneVik.programmaticallySaving = True
                            DALREBEX_Handlers.PromtForProjectRecalculate = False
                            Try
                                PPInterop.application.FileSave()
                            Finally
                                DALREBEX_Handlers.PromtForProjectRecalculate = True
                            End Try
                        Else
                            SimpleLogger.SingleInst.Log(New ErrorEntry("Взаимодействие с файлом проекта", _
                                "Невозможно сохранить изменения в проекте - проект открыт только для чтения"), My.Resources.strings.GL_mod_PPI)
                            InteractWithProject = False
                        End If
                    End If
                Finally
                    ' Close unsaved only a project this call opened: the count grew, or the single open
                    ' project is not the one active at the start. Otherwise the starting project is
                    ' reactivated.
                    If PPInterop.application.Projects.Count > ProjectCount Or (Not PPInterop.application.ActiveProject Is ActiveProject And PPInterop.application.Projects.Count = 1) Then 'если проект не был открыт пользователем - закрываем
                        PPInterop.application.FileCloseEx(MSProject.PjSaveType.pjDoNotSave)
                    Else
                        ActiveProject.Activate()
                    End If

                    ' If closing left fewer projects than at the start, a blank project is created.
                    If ProjectCount > PPInterop.application.Projects.Count Then
                        PPInterop.application.FileNew()
                    End If
                End Try
            Else
                SimpleLogger.SingleInst.Log(New ErrorEntry("Открытие проекта", "Проект не найден: " & filePath), My.Resources.strings.GL_mod_PPI)
                InteractWithProject = False
            End If
        Finally
            SyneVik.programmaticallySaving = False

            AppState.Revert(state)
        End Try
    End Function

    Public Shared Function IsServerProject(p As MSProject.Project) As Boolean
        ' A null project or null path counts as not a server project.
        If p Is Nothing Then
            Return False
        ElseIf p.Path Is Nothing Then
            Return False
        ElseIf p.Path.StartsWith("<>") Then
            Return True
        Else
            Return False
        End If
    End Function

    Friend Shared Function OpenFile(ByVal projName As String) As Boolean
        OpenFile = False
        ' URLs and paths starting with "<>" go straight to Project; any other path must exist on
        ' disk.
        If projName.StartsWith("http://", StringComparison.InvariantCultureIgnoreCase) OrElse _
            projName.StartsWith("https://", StringComparison.InvariantCultureIgnoreCase) OrElse _
            projName.StartsWith("<>", StringComparison.InvariantCultureIgnoreCase) OrElse _
            System.IO.File.Exists(projName) Then
            Try
                OpenFile = PPInterop.application.FileOpenEx(projName, False, , , , , , , , , MSProject.PjPoolOpen.pjPromptPool)
            Catch ex As Exception
                SimpleLogger.SingleInst.Log(New ErrorEntry("Project opening", "Failed to open project: " & projName & ": " & ex.ToString), My.Resources.strings.GL_mod_PPI)
            End Try
        ElseIf System.IO.Path.GetExtension(projName) <> ".mpp" Then
            ' A missing path without the ".mpp" extension is retried once with it appended, e.g.
            ' "C:\plans\site" becomes "C:\plans\site.mpp". The check is case-sensitive.
            OpenFile = OpenFile(projName & ".mpp")
        End If
    End Function

End Class
