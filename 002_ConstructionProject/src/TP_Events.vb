Imports Microsoft.Office.Interop.MSProject
Imports PSLib.Constants
Imports PSLib
Imports ixlemex
Imports System.Runtime.InteropServices.Marshal

''' <summary>
''' Hooks the Project application events and passes most of them on to the shared DALREBEX handlers.
''' </summary>
Friend Class TP_Events
#Region "Подготовка"
    ' объявление переменной для отлова событий приложения
    Private WithEvents [application] As Microsoft.Office.Interop.MSProject.Application
    Private fieldsToSkip As New List(Of PjAssignmentField)({PjAssignmentField.pjAssignmentTaskID, PjAssignmentField.pjAssignmentResourceID}) ' поля поиска для обработки назначений
    Private logModule As String = My.Resources.strings.GL_mod_events

    Private WithEvents projectToTrackChanges As Microsoft.Office.Interop.MSProject.Project = Nothing
    Dim newAssns As New List(Of Integer) ' временное хранилище для используемых групп назначений, добавленных назначений
    Dim delAssns As New List(Of Microsoft.Office.Interop.MSProject.Task) ' временное хранилище для ссылки на задачи, в которых были удаленные ресурсы
    Dim assignmentChanges As New Dictionary(Of Task, List(Of PjAssignmentField)) ' временное поле для внесения изменений в Назначения
    Dim assnChangesInUse As Boolean = False ' используется для временных изменений

    Dim taskChanges As New List(Of TaskChange) ' временное поле для внесения изменений в задачи
    Dim taskChangesInUse As Boolean = False ' используется для временных изменений

    Friend Sub New(ByVal applicationObject As Object)
        ' Assigning the WithEvents field attaches the Handles methods. A non-Application object
        ' throws InvalidCastException.
        application = CType(applicationObject, Microsoft.Office.Interop.MSProject.Application)
    End Sub

#End Region
#Region "Обработчики событий"
    ' пространство с обработчиками
#Region "Обработчики событий приложения"
#Region "Sequence Workflow Enabled"

    Private WithEvents projectToHandleTAddDel As Microsoft.Office.Interop.MSProject.Project = Nothing
    Private autoSave As Boolean = False

    Dim newTasks As New Stack(Of Integer)

#End Region ' End Sequence Workflow Enabled
#End Region ' КОНЕЦ Обработчики событий приложения
#Region "Обработчики событий Project"
#Region "Sequence Workflow Disabled"

    Private Shared Sub application_ApplicationBeforeClose(Info As EventInfo) Handles application.ApplicationBeforeClose
        ' Events are disabled first so that saving fields and logging out do not re-enter the
        ' handlers.
        PPInterop.window.DisableAllEvents()
        ' In silence mode, custom fields are not saved and the user is not logged out.
        If SM.SilenceMode <> True Then
            XMLCustomFieldsManage.SaveCustomFields()
            User.Logout()
        End If
    End Sub

#Region "обработчик Task New -- Устаревший"

    ''' <summary> Удаляет добавленное назначение, если в задаче уже есть назначение ресурса той же группы </summary>
    ''' <param name="assn">ссылка на назначение в последнем добавленном ресурсе</param>
    Private Sub removeDoubledWorkVol(ByRef assn As Assignment)
        ' Only the first matching assignment causes a delete, and the loop ends right after, so
        ' the collection is not enumerated after it changes.
        Dim thisTask As Task = assn.Task
        For Each a As Assignment In thisTask.Assignments
            If a.Resource.Group = assn.Resource.Group And a.UniqueID <> assn.UniqueID Then
                ' на всякий случай сохраняется значение для вывода сообщения
                Dim assnRes As String = assn.Resource.Name
                assn.Delete()
                ' assn is ByRef, so the caller gets Nothing once the assignment is deleted.
                assn = Nothing
                GlobalLogger.Log(String.Format(My.Resources.messages.AssgRes_value, thisTask.Name, a.Resource.Name, assnRes), Nothing, GlobalLogger.Messages.LogLevel.Debug, Me.logModule)
                Exit For
            End If
        Next
    End Sub

#End Region ' КОНЕЦ обработчик Task New -- Устаревший
    Private Shared Sub application_ProjectAssignmentNew(pj As Project, ID As Integer) Handles application.ProjectAssignmentNew
        DALREBEX_ProjectAssignmentNew(pj, ID)
    End Sub

    ''' <summary> обновляет назначения задачи, в которой был изменен объем работ </summary>
    ''' <param name="tsk"> ссылка на задачу </param>
    ''' <param name="k"> значение для изменения объема работ </param>
    Private Sub UpdateAssnsByWorkVolResAssn(ByRef tsk As Task, ByVal k As Double)
        ' A factor of 0 leaves all assignments untouched.
        If k <> 0 Then
            Dim group As String ' используется для хранения наименования группы ресурсов проверяемого назначения

            For Each assn As Assignment In tsk.Assignments
                If assn IsNot Nothing Then
                    group = assn.Resource.Group
                    ' производим расчет по НЕ групповым ресурсам
                    If group <> My.Resources.ObjectDependentStrings.TP_RESGROUP_MULTIRES And group <> My.Resources.ObjectDependentStrings.TP_RESGROUP_CORRCOEFF Then
                        ' Material work gets an extra factor of 60, e.g. work 120 and k 1.5 give
                        ' 180, or 10800 for material.
                        assn.Work = CDbl(assn.Work) * IIf(assn.ResourceType = PjResourceTypes.pjResourceTypeMaterial, 60, 1) * k ' перерасчет объема
                        assn.Finish = tsk.Finish ' обновляем дату
                    End If
                End If
            Next
        End If
    End Sub

#Region "обработчик Task New"

    Private Sub application_ProjectTaskNew(pj As Project, id As Integer) Handles application.ProjectTaskNew
        DALREBEX_TaskNew(pj, id)
    End Sub

#End Region ' Конец обработчика Task New
#Region "обработчик собираемости через Ресурс"


    Private Shared Sub DALREBEX__ProjectBeforeResourceChange(Res As Resource, Field As PjField, NewVal As Object, ByVal Info As EventInfo) Handles application.ProjectBeforeResourceChange
        DALREBEX_ProjectBeforeResourceChange(Res, Field, NewVal, Info)
    End Sub

    Private Shared Sub DALREBEX__ProjectBeforeResourceDelete(Res As Resource, ByVal Info As EventInfo) Handles application.ProjectBeforeResourceDelete
        DALREBEX_ProjectBeforeResourceDelete(Res, Info)
    End Sub

#End Region ' Конец обработчика собираемости через Ресурс

#Region "обработчик изменений Assignment"
    Private Shared Sub DALREBEX__ProjectBeforeAssignmentChange(asg As Assignment, Field As PjField, NewVal As Object, ByVal Info As EventInfo) Handles application.ProjectBeforeAssignmentChange2
        DALREBEX_ProjectBeforeAssignmentChange(asg, Field, NewVal, Info)
    End Sub

#End Region ' конец обработчика изменений Assignment
#Region "обработчик изменений Task"

    Private Shared Sub DALREBEX__ProjectBeforeTaskChange(ByVal Tsk As Task, ByVal Field As PjField, NewVal As Object, ByVal Info As EventInfo) Handles application.ProjectBeforeTaskChange2
        DALREBEX_ProjectBeforeTaskChange(Tsk, Field, NewVal, Info)
    End Sub

#End Region ' конец обработчика изменения задачи


#Region "обработчик сохранения Проекта"
    ' сохранение Проекта

    Friend Shared codeModify As Boolean = False

    Friend Shared savingProjNames As New List(Of String) ' временное поле для сохранения изменений в [СведенияПроекта]

    Private Shared Sub DALREBEX__ProjectBeforeSave(pj As Project, saveAsUi As Boolean, ByVal Info As EventInfo) Handles application.ProjectBeforeSave
        DALREBEX_ProjectBeforeSave(pj, saveAsUi, Info)
    End Sub


#End Region ' сохранение Проекта
#Region "обработчик сохранения результатов"
    ' сохранение результатов
    Private Shared Sub DALREBEX__ProjectAfterSave() Handles application.ProjectAfterSave
        DALREBEX_ProjectAfterSave()
    End Sub

#End Region ' конец обработчика сохранения результатов
#Region "обработчик события открытии Проекта"


    Private Shared Sub DALREBEX__OpenOrNewProject(pj As Project) Handles application.NewProject, application.ProjectBeforeOpen
        DALREBEX_OpenOrNewProject(pj)
    End Sub
#End Region ' конец обработчика события открытия Проекта
#Region "обработчик события"
    Private Shared Sub DALREBEX__ProjectCalculate(pj As Project) Handles application.ProjectCalculate
        DALREBEX_ProjectCalculate(pj)
    End Sub

    Private Shared Sub DALREBEX__ProjectBeforeClearBaseline(pj As Project, Interim As Boolean, bl As PjBaselines, InFrom As PjSaveBaselineTo, AllTasks As Boolean, Info As EventInfo)
        ' Flag18 on the summary task turns silence mode on; this handler never turns it off.
        If pj.ProjectSummaryTask.Flag18 = True Then
            If SM.SilenceMode = False Then
                SM.SilenceMode = True
            End If
        End If
    End Sub

    Private Shared Sub DALREBEX__ProjectBeforeSaveBaseline(pj As Project, Interim As Boolean, bl As PjBaselines, InFrom As PjSaveBaselineFrom, InTo As PjSaveBaselineTo, AllTasks As Boolean, RollUpToSum As Boolean, RollUpFromSum As Boolean, Info As EventInfo)
        ' Same rule as for clearing a baseline: only ever turned on here.
        If pj.ProjectSummaryTask.Flag18 = True Then
            If SM.SilenceMode = False Then
                SM.SilenceMode = True
            End If
        End If
    End Sub
#End Region ' конец обработчика события


    Private Shared Sub DALREBEX__application_ProjectBeforeClose(PJ As Project, Infor As EventInfo) Handles application.ProjectBeforeClose
        DALREBEX_CloseProject(PJ, Infor)
    End Sub
#End Region ' End Sequence Workflow Disabled
#End Region ' конец обработчика событий Project
#End Region ' конец Обработчики событий

    ''' <summary>
    ''' This is a value type, so copies taken from the list do not change the stored entry.
    ''' </summary>
    Private Structure TaskChange
        Public Task As Microsoft.Office.Interop.MSProject.Task
        Public Field As PjField
        Public Value As Object
    End Structure
End Class
