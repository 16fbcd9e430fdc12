' Finds or creates Microsoft Project resources in the active project and assigns them to tasks,
' with each quantity taken from a per-volume rate times a production volume. When a Project Server
' URI is set, the enterprise pool is read once in the constructor, and later calls either pull a
' matching pool resource into the project or import a newly created one into the pool.
' AddAssignment calls AddResource, which calls FindResource; lookup is by name, or through a code
' index when the key field is "Code". A per-task cache of assignments keyed by resource UniqueID
' is rebuilt whenever a different task is passed, so a resource repeated on one task is merged or
' reported rather than assigned twice.
Option Strict Off
Imports PSI = psiinterop.PSI
Imports TpoPs = psiinterop
Imports MSP = Microsoft.Office.Interop.MSProject
Imports ixlemex
Namespace Smeta
Class ResManager
    ''' <summary>
    ''' Snapshot of the enterprise resource pool, filled only in server mode and only in the
    ''' constructor; AddResource filters it to decide between pulling a pool resource and creating a
    ''' new one.
    ''' </summary>
    Private resDS As TpoPs.ResourceWS.ResourceDataSet
    ''' <summary>
    ''' Substitute for forbidden characters in resource names built by AddAssignment; AddResource
    ''' uses SM.Smeta.replaceSymbol instead.
    ''' </summary>
    Private replaceSymbol As String = "_"
    Private errors As TP_Smeta.ErrorLog
    ''' <summary>
    ''' Code-to-resource index, filled in the constructor and by AddResource only when key is
    ''' "Code".
    ''' </summary>
    Private resCodeIdx As New ResIndex("Code")
    Private key As String = "Name"
    ''' <summary>
    ''' Task whose assignments are held in existingAssns; passing a different task to AddAssignment
    ''' clears and refills the cache.
    ''' </summary>
    Private activeTask As MSP.Task = Nothing
    Private existingAssns As New Dictionary(Of Integer, MSP.Assignment)

    Private Shared ReadOnly Property serverMode() As Boolean
        Get
            ' Server mode is on whenever a Project Server URI is configured, and it switches on
            ' both the code-prefixed names and the pool handling.
            Return PSI.PROJECT_SERVER_URI <> String.Empty
        End Get
    End Property

    Public Sub New(Optional ByVal replacingSymbol As String = "_", _
                         Optional ByVal keyField As String = "Name", _
                         Optional ByRef logger As TP_Smeta.ErrorLog = Nothing)
        ' A caller-supplied log is shared so messages collect in one place; otherwise a private
        ' log is made.
        If logger Is Nothing Then errors = New TP_Smeta.ErrorLog() Else errors = logger
        replaceSymbol = replacingSymbol

        If serverMode Then resDS = PSI.ResourceSvc.ReadResources("", False)
        key = keyField
        ' The code index is built only when a project is open and lookups go by code; an indexing
        ' failure stops construction with IndexException.
        If PPInterop.application.ActiveProject IsNot Nothing And key = "Code" Then
            If Not resCodeIdx.AddResources(PPInterop.application.ActiveProject.Resources, False) Then Throw New IndexException
        End If
    End Sub

    Friend Class IndexException : Inherits Exception
        Sub New()
            MyBase.New("Unable to index resources in project")
        End Sub
    End Class

    Public Function FindResource(ByVal resCode As String, ByVal name As String) As MSP.Resource
        Dim srchText = name
        ' In server mode names carry the code as a prefix, e.g. code "A1" and name "Brick" are
        ' searched as "A1 Brick"; a code that is empty or equal to the name adds no prefix.
        If serverMode And resCode <> name And resCode <> "" Then srchText = resCode + " " + name
        Dim srchField = "Name"
        If key = "Code" And resCode <> "" And resCode <> name Then srchField = "Code"
        Dim res As MSP.Resource = Nothing
        If srchField = "Code" Then
            ' Code lookup is used only when the code is non-empty and differs from the name;
            ' otherwise lookup falls back to the name.
            res = resCodeIdx.Find(resCode)
        Else
            Try
                ' The Resources indexer throws for an unknown name; the exception is swallowed, so
                ' a miss returns Nothing.
                res = PPInterop.application.ActiveProject.Resources(srchText)
            Catch ex As Exception
            End Try
        End If
        Return res
    End Function

    Public Function AddResource(ByVal resCode As String, ByVal name As String, _
                 ByVal type As MSP.PjResourceTypes, ByVal StandardRate As Double, _
                 Optional ByVal group As String = "", Optional ByVal measure As String = "", _
                 Optional ByVal update As Boolean = False) As MSP.Resource
        Dim resname = name
        ' Builds the same prefixed name that FindResource searches for, so a resource made here is
        ' found by name on the next call.
        If serverMode And resCode <> name And resCode <> "" Then resname = resCode & " " & name
        ' Forbidden characters are replaced after prefixing, and FindResource searches with the
        ' unreplaced text.
        resname = ReplaceResForbiddenSymbols(resname, SM.Smeta.replaceSymbol)

        Dim res As MSP.Resource = Nothing
        Dim srchField = "Name"
        If key = "Code" And resCode <> "" And resCode <> name Then srchField = "Code"

        res = FindResource(resCode, name)

        Dim doCreate As Boolean = True
        Dim resPoolId As Integer
        If serverMode Then
            Dim resRows As TpoPs.ResourceWS.ResourceDataSet.ResourcesRow()
            ' Single quotes are doubled so the value stays one literal inside the DataTable filter
            ' expression.
            If srchField = "Code" Then _
                resRows = resDS.Resources.Select("RES_CODE='" & Replace(resCode, "'", "''") & "'") _
                Else : resRows = resDS.Resources.Select("RES_NAME='" & Replace(resname, "'", "''") & "'")
            ' A pool match means the resource is taken from the pool instead of being created; the
            ' first matching row gives its pool ID.
            doCreate = resRows.Length = 0
            If Not doCreate Then resPoolId = resRows(0).RES_ID
        End If

        If res Is Nothing Then
            'создаём новый ресурс
            If doCreate Then
                res = PPInterop.application.ActiveProject.Resources.Add(resname)
                res.Code = resCode
                res.Type = type
                res.StandardRate = StandardRate
                res.Group = group
                If res.Type = MSP.PjResourceTypes.pjResourceTypeMaterial Then
                    ' The material label is cut to 32 characters, and brackets and the culture's
                    ' list separator are replaced.
                    If measure.Length > 32 Then measure = measure.Substring(0, 32)
                    measure = measure.Replace("[", "(") : measure = measure.Replace("]", ")")
                    measure = measure.Replace(PpCulture.TextInfo.ListSeparator, "_")
                    ' The before-change event flag is turned off while the label is written and
                    ' then restored to its prior value; a failed write is ignored.
                    Dim tmp As Boolean = DALREBEX_Handlers.ResBeforeChangeEventAllow
                    DALREBEX_Handlers.ResBeforeChangeEventAllow = False
                    Try
                        res.MaterialLabel = measure
                    Catch
                    End Try
                    DALREBEX_Handlers.ResBeforeChangeEventAllow = tmp
                End If
                If serverMode Then
                    Dim i As Integer = 0
                    ' Imports the new resource into the enterprise pool; a resource error message
                    ' ends the loop with a logged error, otherwise failures are retried every 100
                    ' ms, giving at most 12 attempts before the exception is logged.
                    Do
                        Try : PPInterop.application.EnterpriseResourcesImportEx(res.UniqueID.ToString)
                            Exit Do
                        Catch ex As Exception
                            If res.ErrorMessage <> "" Then
                                Dim errMes = "Ошибка импорта ресурса '" & res.Name & "' (код '" & res.Code & "') в корпоративный пул: " & res.ErrorMessage
                                errors.Write(errMes) : Log.WriteError(errMes, "", "", "") : Exit Do
                            ElseIf i > 10 Then
                                Log.WriteException(ex, "Resource") : Exit Do
                            Else : i += 1 : Threading.Thread.Sleep(100)
                            End If
                        End Try
                    Loop
                End If
            Else
                'извлекаем ресурс из пула
                Dim i As Integer = 0
                Do
                    Try : PPInterop.application.EnterpriseResourceGet(resPoolId)
                        ' The resource pulled from the pool is taken to be the last one in the
                        ' project's collection.
                        res = PPInterop.application.ActiveProject.Resources(PPInterop.application.ActiveProject.ResourceCount)
                        Exit Do
                    Catch ex As Exception
                        If i > 10 Then Log.WriteException(ex, "Resource") : Exit Do Else i += 1 : Threading.Thread.Sleep(100)
                    End Try
                Loop
            End If
            ' New resources go into the code index so later lookups by code find them without
            ' reindexing.
            If srchField = "Code" And res IsNot Nothing Then resCodeIdx.AddResource(res)
        Else
            ' An existing resource is left untouched unless update is set, in which case its
            ' fields are overwritten with the given values.
            If update Then
                res.Code = resCode
                res.Name = name
                res.Type = type
                res.StandardRate = StandardRate
                res.Group = group
                If res.Type = MSP.PjResourceTypes.pjResourceTypeMaterial Then _
                    res.MaterialLabel = measure
            End If
        End If
        Return res
    End Function

    Public Function AddAssignment(ByVal task As MSP.Task, ByVal prodVol As Double,
              ByRef resInfo As ARPS.Resource) As MSP.Assignment
        ' Refills the cache from the task's current assignments only when the task changes, so
        ' calls for the same task reuse it.
        If activeTask IsNot task Then
            activeTask = task : existingAssns.Clear()
            If task IsNot Nothing Then
                For Each asn As MSP.Assignment In task.Assignments
                    existingAssns.Add(asn.ResourceUniqueID, asn)
                Next
            End If
        End If
        Dim resname = ReplaceForbiddenSymbols(resInfo.Name, replaceSymbol)
        Dim asnmt As MSP.Assignment = Nothing
        ' The quantity is the rate per volume times the volume, e.g. 0.5 per unit times 40 units
        ' gives 20.
        Dim cnt = resInfo.RatePerVolume * prodVol
        ' A zero quantity is logged, is reported only when the setting is "Notify", and returns
        ' Nothing without touching any resource.
        If cnt = 0 Then
            Dim errMes = "Нулевая норма расхода ресурса '" & resname & "' на задаче '" & task.Name & "'"
            Log.WriteError(errMes, "Нулевая норма расхода ресурса", "", "Resource")
            If SM.Smeta.negativeVolums = "Notify" Then errors.Write(errMes)
            Exit Function
        End If
        Dim res As MSP.Resource = AddResource(resInfo.Code, resname, resInfo.MSPResType, _
                             resInfo.NormPrice, resInfo.TypeName, resInfo.Measure, False)
        If res IsNot Nothing Then
            If existingAssns.ContainsKey(res.UniqueID) Then
                'ресурс уже назначен
                asnmt = existingAssns(res.UniqueID)
                ' A repeated work resource is only reported, a repeated material is merged, and
                ' Nothing is returned, so the caller writes no second local norm over the first.
                If res.Type = MSP.PjResourceTypes.pjResourceTypeWork Then
                    Dim errMes = "Ресурс '" & resname & "' (код '" & resInfo.Code & "') уже назначен на позицию '" & task.Name & "'"
                    Log.WriteError(errMes, "Ресурс уже назначен на позицию", "", "Resource")
                    If SM.Smeta.resRepetition = "Notify" Then errors.Write(errMes)
                Else
                    'складываем кол-ва материалов
                    Try : cnt += asnmt.Units
                        ' The signed quantities are summed; a total between -0.01 and 0, e.g. 5
                        ' plus -5, deletes the assignment and drops it from the cache, otherwise
                        ' the total becomes the units.
                        If cnt <= 0 And cnt > -0.01 Then existingAssns.Remove(res.UniqueID) : asnmt.Delete() _
                             Else : asnmt.Units = cnt
                    Catch ex As Exception : AddAssignmentCommonCatch(task, res, cnt, ex) : End Try
                End If
                Exit Function
            End If
            ' For a new assignment a negative quantity is logged and then used as its absolute
            ' value.
            If cnt < 0 Then
                Dim errMes = "Отрицательная норма расхода ресурса '" & resname & "' на задаче '" & task.Name & "'"
                Log.WriteError(errMes, "Отрицательная норма расхода ресурса", "", "Resource")
                If SM.Smeta.negativeVolums = "Notify" Then errors.Write(errMes)
                cnt = -cnt
            End If
            If res.Type = MSP.PjResourceTypes.pjResourceTypeWork Then
                ' Work quantities are hours and Work is set in minutes, so anything under one
                ' minute, e.g. 0.01 h = 0.6 min, is only logged and not assigned.
                If res.Type = MSP.PjResourceTypes.pjResourceTypeWork And (cnt * 60) < 1 Then
                    Log.WriteError("Невозможно назначить " & cnt.ToString & " единиц ресурса '" & res.Name & _
                        "' (ид.=" & res.ID.ToString & ") на задачу '" & task.Name & _
                          "' (ид.=" & task.ID.ToString & ")." & vbCrLf & _
                          "Стоимость по смете: " & (cnt * res.Cost).ToString, "", "", "")
                Else
                    Try : asnmt = task.Assignments.Add(task.ID, res.ID, 1)
                    Catch ex As Exception : AddAssignmentCommonCatch(task, res, 1, ex) : End Try
                    ' Units come from the availability period that covers the task start, as a
                    ' fraction of 100%; above 176 hours they scale up, e.g. 100% and 352 h give 2
                    ' units.
                    For Each av As MSP.Availability In res.Availabilities
                        If av.AvailableFrom <= task.Start And task.Start <= av.AvailableTo Then
                            Dim a = av.AvailableUnit / 100
                            If cnt > 176 Then a *= cnt / 176
                            If asnmt IsNot Nothing Then asnmt.Units = a
                        End If
                    Next

                    ' Work is written in minutes, e.g. 8 h becomes 480.
                    Try : asnmt.Work = 60 * cnt
                    Catch ex As Exception : AddAssignmentCommonCatch(task, res, cnt, ex) : End Try
                End If
            Else
                ' Material and cost resources get the quantity directly as their units.
                Try : asnmt = task.Assignments.Add(task.ID, res.ID, cnt)
                    asnmt.Units = cnt
                Catch ex As Exception : AddAssignmentCommonCatch(task, res, cnt, ex) : End Try
            End If
            ' The new assignment is cached so a repeat of the same resource on this task is merged
            ' or reported.
            If asnmt IsNot Nothing Then existingAssns.Add(res.UniqueID, asnmt)
        End If
        Return asnmt
    End Function
    Friend Shared Sub AddAssignmentCommonCatch(ByVal task As MSP.Task, ByVal res As MSP.Resource, _
                                               ByVal resCnt As Double, ByVal assnEx As Exception)
        If task IsNot Nothing AndAlso res IsNot Nothing Then
            ' A quantity over 60,000,000 for material or 1,000,000,000 otherwise gets a message
            ' box asking for larger units; every other failure is only logged.
            If resCnt > CLng(IIf(res.Type = MSP.PjResourceTypes.pjResourceTypeMaterial, 60000000, 1000000000)) Then
                MsgBox("Невозможно назначить " & resCnt.ToString & " единиц ресурса '" & res.Name & _
                      "' на задачу '" & task.Name & "'. Превышено предельное ограничение единиц. Необходимо ввести более крупные единицы измерения")
            ElseIf res.Type = MSP.PjResourceTypes.pjResourceTypeWork And (resCnt * 60) < 1 Then
                GlobalLogger.Log("Невозможно назначить " & resCnt.ToString & " единиц ресурса '" & res.Name & _
                  "' (ид.=" & res.ID.ToString & ") на задачу '" & task.Name & _
                      "' (ид.=" & task.ID.ToString & ")." & vbCrLf & assnEx.Message, _
                      String.Format("{0}.{1}", Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), Reflection.MethodBase.GetCurrentMethod().Name), _
                      GlobalLogger.Messages.LogLevel.Err, Nothing)
            Else
                GlobalLogger.Log("Невозможно назначить " & resCnt.ToString & " единиц ресурса '" & res.Name & _
                   "' (ид.=" & res.ID.ToString & ") на задачу '" & task.Name & _
                     "' (ид.=" & task.ID.ToString & ")." & vbCrLf & assnEx.Message, _
                     String.Format("{0}.{1}", Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), Reflection.MethodBase.GetCurrentMethod().Name), _
                     GlobalLogger.Messages.LogLevel.Err, Nothing)
            End If
        End If
    End Sub

End Class

End Namespace
