' Drives the editing of estimate (smeta) documents tied to an MS Project plan. UASTS_EditClicked
' stores the plan in shared state and builds the loader. Only when that loader is a UASTS whose
' load succeeds and returns documents does it open the document chooser. ChooseRes takes a chosen
' document and merges its stored per-resource unit overrides into its current resources. It lets
' the user confirm resources and units, then writes the result to the estimate store, the document
' and the MS Project assignments. The shared _pj and _SmetaPj fields carry the current projects
' between these calls.
Option Explicit On
Option Strict Off

Imports PPInterop

Namespace Smeta
    Friend Class UASTS_Main
        ''' <summary>
        ''' Текущий проект
        ''' </summary>
        Private Shared Property _pj As Global.Microsoft.Office.Interop.MSProject.Project
        ''' <summary>
        ''' Текущий проект
        ''' </summary>
        Private Shared Property _SmetaPj As Project
        ''' <summary>
        ''' Instance field; ChooseRes is Shared and reads its parameter of the same name, which
        ''' hides this field.
        ''' </summary>
        Private ReadOnly _smetaLoader As UASTS

#Region "Form Smeta clicked and chose sts doc"
        Shared Function UASTS_EditClicked(ByVal pj As Global.Microsoft.Office.Interop.MSProject.Project) As Boolean

            ' The result stays True on every path that does not return False, including when the
            ' loader is not a UASTS and no dialog is shown.
            UASTS_EditClicked = True

            ' A Nothing argument keeps the project saved by an earlier call, so the first call
            ' must pass a real project.
            If Not pj Is Nothing Then _pj = pj

            If Not ARPSScheme.Loader.IsFormatOK Then
                UASTS_EditClicked = False

                Exit Function
            End If

            Try
                _SmetaPj = New Project(_pj, Nothing)
                Dim motherSmeta As ARPSScheme.Loader
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                motherSmeta = ARPSScheme.Loader.Create(New ARPSDoc(ARPSDoc.SmetaLoadSettings.LoadSettings), Nothing)
                System.Windows.Forms.Cursor.Current = Cursors.Default
                If TypeOf motherSmeta Is UASTS Then ' если УАиСТС
                    System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                    ' OrElse skips the document count check when Load fails; an empty
                    ' UASTS.STS_doc also ends the call with False.
                    If Not motherSmeta.Load() OrElse UASTS.STS_doc.Count.Equals(0) Then ' загружаем данные по сметам для текущего проекта
                        System.Windows.Forms.Cursor.Current = Cursors.Default
                        Return False
                    End If

                    System.Windows.Forms.Cursor.Current = Cursors.Default
                    ' Диалог выбора документа сметы
                    Using frmSmetaSTS As New ChooseUATSTSdoc(motherSmeta, _SmetaPj, _pj, ChooseUATSTSdoc.ActionType.editSmetaParameters)
                        frmSmetaSTS.ShowDialog()
                    End Using
                End If

            Catch ex As Exception
                Return False
            End Try

        End Function
        ''' <summary>
        ''' Returns False when _choosedDoc is Nothing or the resource dialog is not closed with OK,
        ''' because ChooseRes is only set at the end of the OK branch.
        ''' </summary>
        Shared Function ChooseRes(ByVal _choosedDoc As ARPSDoc, ByVal _smetaLoader As UASTS, ByVal _SmPj As Project, ByVal _MsPj As Microsoft.Office.Interop.MSProject.Project) As Boolean
            If Not _choosedDoc Is Nothing Then
                _SmetaPj = _SmPj
                _pj = _MsPj
                'сохранение статических реквизитов сметы
                Dim ds As New dsARPS
                Dim saver As New ARPStoDataSetSaver(_choosedDoc, ds)
                saver.Save()

                'загрузка исходных ресурсов документа
                Dim ds_smeta As New dsARPS
                ' ds_smeta holds the overrides already stored for this document, keyed by resource
                ' Code.
                _smetaLoader.ReadDataSet(ds_smeta, _choosedDoc.UASTS_DOCUMS_ID)

                'переносим изменения в _pj
                For Each _resrow As dsARPS.ResourceRow In ds_smeta.Resource.Rows
                    ' Stored overrides are copied only onto codes that still exist in the
                    ' document; codes that are only stored are ignored here.
                    Dim _resRowTarget As dsARPS.ResourceRow = ds.Resource.FindByCode(_resrow.Code)
                    If Not _resRowTarget Is Nothing Then
                        _resRowTarget.MeasureCoeff = _resrow.MeasureCoeff
                        _resRowTarget.NewMeasure = _resrow.NewMeasure
                    End If

                Next

                'проставляем общие
                For Each _mRes As Microsoft.Office.Interop.MSProject.Resource In _SmPj.ResourcesByCode.Values
                    ' Resources already present in the MS Project plan start out checked as
                    ' favorites in the dialog.
                    Dim _resRow As dsARPS.ResourceRow = ds.Resource.FindByCode(_mRes.Code)
                    If Not _resRow Is Nothing Then
                        _resRow.isFavoriteResource = True

                    End If

                Next

                Dim OSLK As New LoadFavoriteResources

                OSLK.ResourcesView.Table = ds.Resource


                If OSLK.ShowDialog() = DialogResult.OK Then
                    Dim _CheckSTS_Warning As Boolean = False

                    For Each _resrow As dsARPS.ResourceRow In ds.Resource.Rows
                        'проверка в связи с переоткрытием TDZA 
                        If _resrow.isFavoriteResource AndAlso _resrow.NewMeasure = _resrow.Measure AndAlso _resrow.MSPResType = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                            MeasureChecker.OptimizeMeasure(_resrow.MSPResType, _resrow.MinUnits, _resrow.MaxUnits,
                                                           _resrow.Measure,
                                                          _resrow.MeasureCoeff, _resrow.NewMeasure)
                        End If


                        'если изменяется единица - сохраняем даже в уже сохраненные ресурсы
                        If _resrow.NewMeasure <> _resrow.Measure Then
                            ' Only material resources keep a unit override. For any other type, a
                            ' changed unit shows a single message per dialog run, tracked by
                            ' _CheckSTS_Warning.
                            If _resrow.MSPResType = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                                'помещаем переназначения ресурсов в sts_ds_trudozatr
                                Dim stsTDZArow As dsARPS.ResourceRow = ds_smeta.Resource.FindByCode(_resrow.Code)
                                If stsTDZArow Is Nothing Then
                                    stsTDZArow = ds_smeta.Resource.NewResourceRow
                                End If
                                stsTDZArow.Code = _resrow.Code
                                stsTDZArow.MeasureCoeff = _resrow.MeasureCoeff
                                stsTDZArow.NewMeasure = _resrow.NewMeasure
                                ' A row from NewResourceRow is Detached and must be added; a row
                                ' found by FindByCode already belongs to the table and must not be
                                ' added again.
                                If stsTDZArow.RowState = DataRowState.Detached Then
                                    ds_smeta.Resource.AddResourceRow(stsTDZArow)
                                End If
                            Else
                                If _CheckSTS_Warning = False Then
                                    MsgBox(My.Resources.messages.SMETA_ML_NotScalingForWorkRes, MsgBoxStyle.Information)
                                    _CheckSTS_Warning = True
                                End If

                            End If


                        End If


                    Next

                    ds.Resource.AcceptChanges()

                    ds_smeta.AcceptChanges()

                    ' The stored overrides are saved first, then the document's static details,
                    ' then counters are recalculated, and last the assignments are written to MS
                    ' Project under the task from GetUPlevelTask.
                    _smetaLoader.SaveDataSet(ds_smeta, _choosedDoc.UASTS_DOCUMS_ID)
                    saver.Update()
                    _choosedDoc.CalcFavoritesCounters()
                    Dim savetoMSP As New ARPStoMSPsaver(_choosedDoc, _MsPj, UASTS.GetUPlevelTask(_pj, _choosedDoc))
                    savetoMSP.SaveAssignmentsToMSP()
                    ChooseRes = True

                End If

            End If
        End Function
        ''' <summary>
        ''' Opens the parameter editor for the chosen document with the given loader.
        ''' </summary>
        Shared Sub EditSmetaPar(ByVal choosedDoc As ARPSDoc, ByVal smetaLoader As UASTS, ByVal _SmPj As Project, ByVal _MsPj As Microsoft.Office.Interop.MSProject.Project)
            Using frmSmetaParams = New UASTSEdit(choosedDoc, smetaLoader)
                frmSmetaParams.ShowDialog()
            End Using
        End Sub
#End Region

    End Class
End Namespace
