' Loads one estimate ("smeta") from a SQL Server database into an ARPSDoc and reads or saves the
' estimate's settings and measure coefficients. The estimate is chosen either by the id given to
' the constructor or, when that id is -1, by the first estimate found for the active project's
' code; GetSmetaId holds this choice for every entry point. LoadARPS walks the estimate top-down:
' coefficients, limits and comments on the whole document, then chapters in Line order, each
' chapter's positions in Line order, each position's resources, and finally coefficients and
' limits per position and per chapter. Each database row is passed to an ARPSDoc constructor
' together with this loader. The Init overloads copy one row's columns into the matching scheme
' object, replacing database nulls with fixed defaults. LoadSTM and LoadSObjects separately build
' a tree of sub-objects by recursive queries by parent id.
Imports System.Data.SqlClient
Imports ConstructionProject.Smeta
Imports ConstructionProject.Smeta.ARPSScheme
Namespace Smeta
    Friend Class DBSmetaLoader
        Inherits ARPSScheme.Loader

        ''' <summary>
        ''' SmetaId defaults to -1, meaning "use the estimate linked to the active project's code".
        ''' Any other value fixes the estimate by id for every later call on this instance.
        ''' </summary>
        Public Sub New(ByVal connection As SqlConnection, ByVal doc As ARPSDoc, Optional ByVal SmetaId As Integer = -1)
            MyBase.New(doc)
            Me.connection = connection
            Me.SmetaId = SmetaId
            Dim t As Integer = 0

            ' Every adapter is given the same connection, so all queries made by one loader go
            ' through the one SqlConnection passed in here.
            spAdapter.Connection = connection
            smetaByProjAdapter.Connection = connection
            smetaAdapter.Connection = connection
            chapterAdapter.Connection = connection
            positionAdapter.Connection = connection
            resourceAdapter.Connection = connection
            limitAdapter.Connection = connection
            coeffAdapter.Connection = connection
            commentAdapter.Connection = connection
            smetaSettingsAdapter.Connection = connection
            positionCoeffAdapter.Connection = connection
            resourceCoeffAdapter.Connection = connection
            stmAdapter.Connection = connection

            ' Each adapter gets the same Timeout value, t, which is 0.
            spAdapter.Timeout = t
            smetaByProjAdapter.Timeout = t
            smetaAdapter.Timeout = t
            chapterAdapter.Timeout = t
            positionAdapter.Timeout = t
            resourceAdapter.Timeout = t
            limitAdapter.Timeout = t
            coeffAdapter.Timeout = t
            commentAdapter.Timeout = t
            smetaSettingsAdapter.Timeout = t
            positionCoeffAdapter.Timeout = t
            resourceCoeffAdapter.Timeout = t
            stmAdapter.Timeout = t

        End Sub

        ''' <summary>
        ''' Returns True only after the whole tree is built and doc.Loaded is set. Any exception is
        ''' shown to the user through Misc.ShowExtError and turns into False. Objects already added
        ''' to doc before the failure stay there.
        ''' </summary>
        Public Overrides Function LoadARPS() As Boolean
            Dim result As Boolean = False
            Try
                Dim openContextInfo As Object = Nothing
                Dim curSmetaId As Integer = -1
                Dim smetaSCode As String = String.Empty
                ' In the project-code path a missing project code produces a message box and stops
                ' the load before any query runs. An explicit SmetaId goes through GetSmetaId
                ' instead.
                If Me.SmetaId = -1 Then
                    Dim prop As New ProjectProperties(PPInterop.application.ActiveProject)
                    If String.IsNullOrEmpty(prop.Code) Then
                        MsgBox("Необходимо заполнить карточку проекта")
                        Return result
                    End If
                    ' Of all estimates returned for the project code, only the first row is used,
                    ' so the query's row order decides which one is loaded when there are several.
                    Dim NSmetas As dsSmetaSS.Smeta_GetByProjectCodeDataTable = smetaByProjAdapter.GetData(prop.Code)
                    If NSmetas.Count = 0 Then Return result

                    Dim NSmeta As dsSmetaSS.Smeta_GetByProjectCodeRow = NSmetas(0)

                    ' The estimate row itself becomes the context for DocumentID below. Its
                    ' members are read late-bound by Init(DocumentID), so it must expose the
                    ' Is...Null/value pairs used there.
                    openContextInfo = NSmeta
                    curSmetaId = NSmeta.id
                    smetaSCode = NSmeta.scode
                Else
                    ' When no estimate row matches the explicit id, curSmetaId is still set to
                    ' that id, while smetaSCode stays empty and openContextInfo stays Nothing.
                    GetSmetaId(curSmetaId, smetaSCode, openContextInfo)
                End If
                doc.DocNo = smetaSCode

                ' Built with openContextInfo, which is Nothing when GetSmetaId found no row. The
                ' late-bound calls in Init(DocumentID) then have no object to act on.
                Dim docId As New ARPSDoc.DocumentID(Me, openContextInfo, doc)

                'коэф.
                If doc.Settings.ApplyCoeffs Then
                    Dim corCoeffs As dsSmetaSS.Coeff_GetByParentDataTable = coeffAdapter.GetData(curSmetaId, 0, "D")
                    For Each obj As dsSmetaSS.Coeff_GetByParentRow In corCoeffs
                        AddCoeff(obj.CoeffApplyesTo, obj, doc.CorrCoeffs)
                    Next

                    'лимит.
                    Dim Limiters As dsSmetaSS.Limit_GetByParentDataTable = limitAdapter.GetData(curSmetaId, 0, "D")
                    For Each obj As dsSmetaSS.Limit_GetByParentRow In Limiters
                        Dim Limiter As New ARPSDoc.LimitCost(Me, obj)
                        doc.LimitCosts.Add(Limiter)
                        ' Order is set only after the limit is in doc.LimitCosts and is looked up
                        ' by the limit's name through doc.LimitCostOrder.
                        Limiter.Order = doc.LimitCostOrder(Limiter.Name)
                    Next
                End If
                'Примечания
                Dim Comments As dsSmetaSS.Comment_GetByParentDataTable = commentAdapter.GetData(curSmetaId, 0, "D")
                For Each Comment As dsSmetaSS.Comment_GetByParentRow In Comments
                    doc.Comments.Add(Comment.Comment)
                Next

                Dim chapters As dsSmetaSS.Chapter_GetBySmetaIdDataTable = chapterAdapter.GetData(curSmetaId)
                ' Sorting the DefaultView by Line orders iteration without reordering the table
                ' itself. That order matters: positions registered in earlier chapters are what
                ' later link lookups by scode can find.
                chapters.DefaultView.Sort = "Line"
                For Each chapterView As DataRowView In chapters.DefaultView
                    Dim chapterdata As dsSmetaSS.Chapter_GetBySmetaIdRow = CType(chapterView.Row, dsSmetaSS.Chapter_GetBySmetaIdRow)

                    Dim chap As New ARPSDoc.Chapter(Me, chapterdata, doc)
                    Dim positions As dsSmetaSS.Position_GetByChapterIdDataTable = positionAdapter.GetData(curSmetaId, chapterdata.id)
                    positions.DefaultView.Sort = "Line"
                    For Each positionView As DataRowView In positions.DefaultView
                        Dim positiondata As dsSmetaSS.Position_GetByChapterIdRow = CType(positionView.Row, dsSmetaSS.Position_GetByChapterIdRow)
                        Dim pos As New ARPSDoc.Position(Me, positiondata, chap)
                        ' The position's scode is its key in doc.PositionsBySCode. Later positions
                        ' and resources refer back to it through prevNotLinkedPosScode, so scodes
                        ' must be distinct within the estimate.
                        pos.SyncCode = positiondata.scode
                        doc.PositionsBySCode.Add(pos.SyncCode, pos)
                        ' Positions are reduced to two kinds: RET keeps its type, and every other
                        ' TypeId, including one left unset by a null column, becomes SMR.
                        If pos.TypeId <> ARPSScheme.Position.PositionType.RET Then
                            pos.TypeId = ARPSScheme.Position.PositionType.SMR
                        End If
                        ' A position flagged isResource is attached to the earlier position named
                        ' by prevNotLinkedPosScode. If that scode has not been registered yet,
                        ' because it comes later in Line order or does not exist, the link is
                        ' silently skipped.
                        If positiondata.isResource AndAlso doc.PositionsBySCode.ContainsKey(positiondata.prevNotLinkedPosScode) Then
                            doc.PositionsBySCode.Item(positiondata.prevNotLinkedPosScode).LinkedPositions.Add(pos)
                        End If

                        Dim resources As dsSmetaSS.Resource_GetByPositionIdDataTable = resourceAdapter.GetData(curSmetaId, positiondata.id)
                        For Each resdata As dsSmetaSS.Resource_GetByPositionIdRow In resources
                            Dim targetPos As ARPSDoc.Position = Nothing
                            ' A resource row flagged isPosition is redirected by
                            ' ReversalPositionsBehavior. With ConvertToLastPositionResources it
                            ' goes to the earlier position named by prevNotLinkedPosScode, looked
                            ' up without the ContainsKey guard used above. With
                            ' CreateAssignmentOnReversalPosition it stays on the current position.
                            ' Any other setting leaves targetPos Nothing, and the resource is
                            ' dropped.
                            If resdata.isPosition Then
                                Select Case doc.Settings.ReversalPositionsBehavior
                                    Case ARPSDoc.SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources
                                        targetPos = doc.PositionsBySCode.Item(resdata.prevNotLinkedPosScode)
                                    Case ARPSDoc.SmetaLoadSettings.eReversalPositionsBehavior.CreateAssignmentOnReversalPosition
                                        targetPos = pos
                                End Select
                            Else
                                targetPos = pos
                            End If
                            If targetPos Is Nothing Then Continue For
                            ' The assignment is created against targetPos, which may be an earlier
                            ' position than pos.
                            Dim resass As New ARPSDoc.ResourceAssignment(Me, resdata, targetPos)
                            If resass.FromTask Then
                                ' FromTask rates are scaled by the absolute work volume of the
                                ' position being read (pos), even when the assignment went to an
                                ' earlier position. For example, a rate of 2.5 with WorkVolume -4
                                ' becomes 10 and marks the resource as favourite. A rate of -1.5
                                ' with WorkVolume 4 becomes -6 and marks it Storno. A rate of 0,
                                ' or a volume of 0, sets neither flag.
                                resass.RatePerVolume *= Math.Abs(pos.WorkVolume)
                                If resass.RatePerVolume > 0 Then resass.Resource.isFavoriteResource = True
                                If resass.RatePerVolume < 0 Then resass.Resource.Storno = True
                            End If
                        Next

                        'коэф.
                        If doc.Settings.ApplyCoeffs Then
                            ' Position-level coefficients and limits are read per position inside
                            ' the loop, costing one pair of queries per position when ApplyCoeffs
                            ' is on.
                            Dim corCoeffs As dsSmetaSS.Coeff_GetByParentDataTable = coeffAdapter.GetData(curSmetaId, positiondata.id, "P")
                            For Each obj As dsSmetaSS.Coeff_GetByParentRow In corCoeffs
                                AddCoeff(obj.CoeffApplyesTo, obj, pos.CorrCoeffs)
                            Next

                            'лимит.
                            Dim Limiters As dsSmetaSS.Limit_GetByParentDataTable = limitAdapter.GetData(curSmetaId, positiondata.id, "P")
                            For Each obj As dsSmetaSS.Limit_GetByParentRow In Limiters
                                Dim Limiter As New ARPSDoc.LimitCost(Me, obj)
                                doc.LimitCosts.Add(Limiter)
                                Limiter.Order = doc.LimitCostOrder(Limiter.Name)
                            Next
                        End If
                    Next

                    'коэф.
                    If doc.Settings.ApplyCoeffs Then
                        ' Chapter-level coefficients and limits are read after all of the
                        ' chapter's positions, using the chapter's database id with kind "C".
                        Dim corCoeffs As dsSmetaSS.Coeff_GetByParentDataTable = coeffAdapter.GetData(curSmetaId, chapterdata.id, "C")
                        For Each obj As dsSmetaSS.Coeff_GetByParentRow In corCoeffs
                            AddCoeff(obj.CoeffApplyesTo, obj, chap.CorrCoeffs)
                        Next

                        'лимит.
                        Dim Limiters As dsSmetaSS.Limit_GetByParentDataTable = limitAdapter.GetData(curSmetaId, chapterdata.id, "C")
                        For Each obj As dsSmetaSS.Limit_GetByParentRow In Limiters
                            Dim Limiter As New ARPSDoc.LimitCost(Me, obj)
                            doc.LimitCosts.Add(Limiter)
                            Limiter.Order = doc.LimitCostOrder(Limiter.Name)
                        Next
                    End If
                Next

                ' Loaded is set only on this path, so a caught failure leaves it unchanged.
                doc.Loaded = True
                Return True
            Catch ex As Exception
                Misc.ShowExtError(ex.Message, ex.ToString)
                Return result
            End Try
        End Function

        ''' <summary>
        ''' Expands a row's target into single targets before creating Coeff objects. A Salary row
        ''' yields two coefficients with the same values, one for BasicSalary and one for
        ''' MachinistSalary. An All row recurses once for every other enum member except All and
        ''' Salary.
        ''' </summary>
        Private Sub AddCoeff(ByVal CoeffApplyesTo As CoeffApplyesTo, ByVal cor As dsSmetaSS.Coeff_GetByParentRow, ByVal coeffs As ARPSDoc.Coeffs)
            Select Case CoeffApplyesTo
                Case ARPSScheme.CoeffApplyesTo.All
                    ' All itself and Salary (basic plus machinist salary) are left out, so each cost
                    ' kind gets the coefficient once.
                    For Each coeffApplyTo As CoeffApplyesTo In [Enum].GetValues(GetType(ARPSScheme.CoeffApplyesTo))
                        If coeffApplyTo <> ARPSScheme.CoeffApplyesTo.All AndAlso coeffApplyTo <> ARPSScheme.CoeffApplyesTo.Salary Then AddCoeff(coeffApplyTo, cor, coeffs)
                    Next
                Case ARPSScheme.CoeffApplyesTo.Salary
                    AddCoeff(ARPSScheme.CoeffApplyesTo.BasicSalary, cor, coeffs)
                    AddCoeff(ARPSScheme.CoeffApplyesTo.MachinistSalary, cor, coeffs)
                Case Else
                    ' Init fills the new coefficient from the row, including its own
                    ' CoeffApplyesTo; the next line overwrites that with the expanded single
                    ' target. The coefficient lands in the coeffs bucket for its CoeffType, and
                    ' its Order comes from doc.CorrCoeffOrder for that type.
                    Dim newCoeff As New ARPSDoc.Coeff(Me, cor)
                    newCoeff.CoeffApplyesTo = CoeffApplyesTo
                    coeffs(newCoeff.CoeffType).Add(newCoeff)
                    newCoeff.Order = doc.CorrCoeffOrder(newCoeff.CoeffType)
            End Select
        End Sub


        ''' <summary>
        ''' Resolves the estimate into three ByRef outputs. They are left untouched when there is no
        ''' project code or no matching row in the project-code path, so callers pre-set a sentinel
        ''' (0 or -1) and test it. In the explicit-id path SmetaId is set to Me.SmetaId before the
        ''' query, so it is set even when no row is found. ShowMsg only controls the message for an
        ''' empty project code.
        ''' </summary>
        Private Sub GetSmetaId(ByRef SmetaId As Integer, ByRef SmetaSCode As String, ByRef Smeta As Object, Optional ByVal ShowMsg As Boolean = False)
            If Me.SmetaId = -1 Then
                Dim prop As New ProjectProperties(PPInterop.application.ActiveProject)
                If String.IsNullOrEmpty(prop.Code) Then
                    If ShowMsg Then MsgBox("Необходимо заполнить карточку проекта")
                    Return
                End If
                Dim NSmetas As dsSmetaSS.Smeta_GetByProjectCodeDataTable = smetaByProjAdapter.GetData(prop.Code)
                If NSmetas.Count = 0 Then Exit Sub

                Dim NSmeta As dsSmetaSS.Smeta_GetByProjectCodeRow = NSmetas(0)

                SmetaId = NSmeta.id
                SmetaSCode = NSmeta.scode
                Smeta = NSmeta
            Else
                SmetaId = Me.SmetaId
                ' Both branches return a different typed row through the Object output. Consumers
                ' that need the row (Init(DocumentID), Init(StdID)) depend on which branch ran.
                Dim NSmetas As dsSmetaSS.Smeta_GetBySmetaIdDataTable = smetaAdapter.GetData(Me.SmetaId)
                If NSmetas.Count = 0 Then Exit Sub

                Dim NSmeta As dsSmetaSS.Smeta_GetBySmetaIdRow = NSmetas(0)

                SmetaId = NSmeta.id
                SmetaSCode = NSmeta.scode
                Smeta = NSmeta
            End If
        End Sub


        ''' <summary>
        ''' Every recalculation flag and coefficient loading is switched off, and additional
        ''' resource types are turned on. Reversal (isPosition) resources are kept on the position
        ''' that lists them rather than moved to an earlier position.
        ''' </summary>
        Public Overrides Sub SetLoadSettings()
            doc.Settings.AddFromXml = False
            doc.Settings.CalcLinkedPositions = False
            doc.Settings.ApplyCoeffs = False
            doc.Settings.CalcOthers = False
            doc.Settings.UseAdditionalResourceTypes = True

            doc.Settings.CalcOverheads = False
            doc.Settings.CalcProfit = False
            doc.Settings.CalcTotalCost = False

            doc.Settings.ReversalPositionsBehavior = ARPSDoc.SmetaLoadSettings.eReversalPositionsBehavior.CreateAssignmentOnReversalPosition
        End Sub

        ''' <summary>
        ''' IsFormatOk writes its answer into ret by reference. Any exception is swallowed, so an
        ''' unreachable or unexpected database reports False.
        ''' </summary>
        Public Overrides Function IsSourceFormatOk() As Boolean
            Dim ret As Boolean = False
            Try
                spAdapter.IsFormatOk(ret)
            Catch ex As Exception

            End Try

            Return ret
        End Function

        ''' <summary>
        ''' SmetaType is reset to _OUT first, so that default remains when the estimate has no
        ''' settings row or the method returns early. An empty project code cancels the read. No
        ''' estimate found means TryAgain.
        ''' </summary>
        Public Overrides Function ReadSmetaDocumentSettings() As ReadSmetaDocSettingsStatus
            Dim ret As ReadSmetaDocSettingsStatus = ReadSmetaDocSettingsStatus.Cancel
            ARPSDoc.DocSettings.SmetaType = ESmetaType._OUT

            If Me.SmetaId = -1 Then
                Dim prop As New ProjectProperties(PPInterop.application.ActiveProject)
                If String.IsNullOrEmpty(prop.Code) Then
                    Return ReadSmetaDocSettingsStatus.Cancel
                End If
            End If

            Dim curSmetaId As Integer = 0
            Dim smetaSCode As String = String.Empty
            Dim smetaData As Object = Nothing
            GetSmetaId(curSmetaId, smetaSCode, smetaData)

            ' With an explicit SmetaId, curSmetaId takes that id even if no row matches, so
            ' TryAgain comes only from the project-code path or an explicit id of 0.
            If curSmetaId = 0 Then Return ReadSmetaDocSettingsStatus.TryAgain

            Dim settings As dsSmetaSS.SmetaSettings_SelectBySmetaIdDataTable = smetaSettingsAdapter.GetData(curSmetaId)
            ' Every settings row overwrites SmetaType, so with several rows the last one read
            ' wins.
            For Each r As dsSmetaSS.SmetaSettings_SelectBySmetaIdRow In settings.Rows
                ARPSDoc.DocSettings.SmetaType = r.SmetaType
            Next
            Return ReadSmetaDocSettingsStatus.Ok
        End Function
        Public Overrides Sub Init(ByVal r As ARPSScheme.Chapter, ByVal data As Object)
            Dim chapterData As dsSmetaSS.Chapter_GetBySmetaIdRow = data
            If Not chapterData.IsLineNull Then r.Line = chapterData.Line Else r.Line = 0
            If Not chapterData.IsNumberNull Then r.Number = chapterData.Number Else r.Number = String.Empty
            If Not chapterData.IsNameNull Then r.Name = Misc.ReplaceForbiddenSymbols(chapterData.Name, "_") Else r.Name = "Без раздела"
            If Not chapterData.IsLevelNull Then r.Level = chapterData.Level Else r.Level = 0
        End Sub

        ''' <summary>
        ''' Defaults for null columns describe a neutral coefficient: type Other, applied to
        ''' BasicSalary, multiplication by a value of 1, with empty name and justification.
        ''' </summary>
        Public Overrides Sub Init(ByVal r As ARPSScheme.Coeff, ByVal data As Object)
            Dim NormCoeffData As dsSmetaSS.Coeff_GetByParentRow = data
            If Not NormCoeffData.IsLineNull Then r.Line = NormCoeffData.Line Else r.Line = 0
            If Not NormCoeffData.IsCoeffTypeNull Then r.CoeffType = NormCoeffData.CoeffType Else r.CoeffType = ARPSScheme.CoeffType.Other
            If Not NormCoeffData.IsCoeffApplyesToNull Then r.CoeffApplyesTo = NormCoeffData.CoeffApplyesTo Else r.CoeffApplyesTo = ARPSScheme.CoeffApplyesTo.BasicSalary
            If Not NormCoeffData.IsCoeffOperatorNull Then r.CoeffOperator = NormCoeffData.CoeffOperator Else r.CoeffOperator = ARPSScheme.CoeffOperator.Multiplication
            If Not NormCoeffData.IsValueNull Then r.Value = NormCoeffData.Value Else r.Value = 1
            If Not NormCoeffData.IsNameNull Then r.Name = NormCoeffData.Name Else r.Name = String.Empty
            If Not NormCoeffData.IsJustificationNull Then r.Justification = NormCoeffData.Justification Else r.Justification = String.Empty
        End Sub

        ''' <summary>
        ''' A null Coeff defaults to 1, while the costs and total cost default to 0.
        ''' </summary>
        Public Overrides Sub Init(ByVal r As ARPSScheme.LimitCost, ByVal data As Object)
            Dim limiterdata As dsSmetaSS.Limit_GetByParentRow = data
            If Not limiterdata.IsLineNull Then r.Line = limiterdata.Line Else r.Line = 0
            If Not limiterdata.IsNameNull Then r.Name = limiterdata.Name Else r.Name = String.Empty
            If Not limiterdata.IsCoeffNull Then r.Coeff = limiterdata.Coeff Else r.Coeff = 1
            If Not limiterdata.IsCostNull Then r.Cost = limiterdata.Cost Else r.Cost = 0
            If Not limiterdata.IsTotalCostNull Then r.TotalCost = limiterdata.TotalCost Else r.TotalCost = 0
        End Sub

        Public Overrides Sub Init(ByVal r As ARPSScheme.Position, ByVal data As Object)
            Dim posdata As dsSmetaSS.Position_GetByChapterIdRow = data
            If Not posdata.IsLineNull Then r.Line = posdata.Line Else r.Line = 0
            If Not posdata.IsCodeNull Then r.Code = posdata.Code Else r.Code = String.Empty
            If Not posdata.IsMeasureNull Then r.Measure = posdata.Measure Else r.Measure = String.Empty
            If Not posdata.IsNameNull Then r.Name = Misc.ReplaceForbiddenSymbols(posdata.Name, "_") Else r.Name = String.Empty

            If Not posdata.IsDirectCostsNull Then r.DirectCosts = Convert.ToDouble(posdata.DirectCosts) Else r.DirectCosts = 0
            If Not posdata.IsBasicSalaryNull Then r.BasicSalary = Convert.ToDouble(posdata.BasicSalary) Else r.BasicSalary = 0
            If Not posdata.IsMachMechExplCostNull Then r.MachMechExplCost = Convert.ToDouble(posdata.MachMechExplCost) Else r.MachMechExplCost = 0
            If Not posdata.IsMachinistSalaryNull Then r.MachinistSalary = Convert.ToDouble(posdata.MachinistSalary) Else r.MachinistSalary = 0
            If Not posdata.IsMaterialCostNull Then r.MaterialCost = Convert.ToDouble(posdata.MaterialCost) Else r.MaterialCost = 0
            If Not posdata.IsEquipmentCostNull Then r.EquipmentCost = Convert.ToDouble(posdata.EquipmentCost) Else r.EquipmentCost = 0
            If Not posdata.IsMaterialReturnNull Then r.MaterialReturn = Convert.ToDouble(posdata.MaterialReturn) Else r.MaterialReturn = 0
            If Not posdata.IsMaterialTransportNull Then r.MaterialTransport = Convert.ToDouble(posdata.MaterialTransport) Else r.MaterialTransport = 0
            If Not posdata.IsContractSupervisionNull Then r.ContractSupervision = Convert.ToDouble(posdata.ContractSupervision) Else r.ContractSupervision = 0
            If Not posdata.IsWorkerWorkNull Then r.WorkerWork = Convert.ToDouble(posdata.WorkerWork) Else r.WorkerWork = 0
            If Not posdata.IsMachinistWorkNull Then r.MachinistWork = Convert.ToDouble(posdata.MachinistWork) Else r.MachinistWork = 0
            If Not posdata.IsOverheadsNull Then r.Overheads = Convert.ToDouble(posdata.Overheads) Else r.Overheads = 0
            If Not posdata.IsProfitNull Then r.Profit = Convert.ToDouble(posdata.Profit) Else r.Profit = 0
            If Not posdata.IsCostNull Then r.Cost = Convert.ToDouble(posdata.Cost) Else r.Cost = 0

            If Not posdata.IsDirectCostsWCorrNull Then r.DirectCostsWCorr = Convert.ToDouble(posdata.DirectCostsWCorr) Else r.DirectCostsWCorr = 0
            If Not posdata.IsBasicSalaryWCorrNull Then r.BasicSalaryWCorr = Convert.ToDouble(posdata.BasicSalaryWCorr) Else r.BasicSalaryWCorr = 0
            If Not posdata.IsMachMechExplCostWCorrNull Then r.MachMechExplCostWCorr = Convert.ToDouble(posdata.MachMechExplCostWCorr) Else r.MachMechExplCostWCorr = 0
            If Not posdata.IsMachinistSalaryWCorrNull Then r.MachinistSalaryWCorr = Convert.ToDouble(posdata.MachinistSalaryWCorr) Else r.MachinistSalaryWCorr = 0
            If Not posdata.IsMaterialCostWCorrNull Then r.MaterialCostWCorr = Convert.ToDouble(posdata.MaterialCostWCorr) Else r.MaterialCostWCorr = 0
            If Not posdata.IsEquipmentCostWCorrNull Then r.EquipmentCostWCorr = Convert.ToDouble(posdata.EquipmentCostWCorr) Else r.EquipmentCostWCorr = 0
            If Not posdata.IsMaterialReturnWCorrNull Then r.MaterialReturnWCorr = Convert.ToDouble(posdata.MaterialReturnWCorr) Else r.MaterialReturnWCorr = 0
            If Not posdata.IsMaterialTransportWCorrNull Then r.MaterialTransportWCorr = Convert.ToDouble(posdata.MaterialTransportWCorr) Else r.MaterialTransportWCorr = 0
            If Not posdata.IsContractSupervisionWCorrNull Then r.ContractSupervisionWCorr = Convert.ToDouble(posdata.ContractSupervisionWCorr) Else r.ContractSupervisionWCorr = 0
            If Not posdata.IsWorkerWorkWCorrNull Then r.WorkerWorkWCorr = Convert.ToDouble(posdata.WorkerWorkWCorr) Else r.WorkerWorkWCorr = 0
            If Not posdata.IsMachinistWorkWCorrNull Then r.MachinistWorkWCorr = Convert.ToDouble(posdata.MachinistWorkWCorr) Else r.MachinistWorkWCorr = 0
            If Not posdata.IsOverheadsWCorrNull Then r.OverheadsWCorr = Convert.ToDouble(posdata.OverheadsWCorr) Else r.OverheadsWCorr = 0
            If Not posdata.IsProfitWCorrNull Then r.ProfitWCorr = Convert.ToDouble(posdata.ProfitWCorr) Else r.ProfitWCorr = 0
            If Not posdata.IsCostWCorrNull Then r.CostWCorr = Convert.ToDouble(posdata.CostWCorr) Else r.CostWCorr = 0

            If Not posdata.IsTotalDirectCostsNull Then r.TotalDirectCosts = Convert.ToDouble(posdata.TotalDirectCosts) Else r.TotalDirectCosts = 0
            If Not posdata.IsTotalBasicSalaryNull Then r.TotalBasicSalary = Convert.ToDouble(posdata.TotalBasicSalary) Else r.TotalBasicSalary = 0
            If Not posdata.IsTotalMachMechExplCostNull Then r.TotalMachMechExplCost = Convert.ToDouble(posdata.TotalMachMechExplCost) Else r.TotalMachMechExplCost = 0
            If Not posdata.IsTotalMachinistSalaryNull Then r.TotalMachinistSalary = Convert.ToDouble(posdata.TotalMachinistSalary) Else r.TotalMachinistSalary = 0
            If Not posdata.IsTotalMaterialCostNull Then r.TotalMaterialCost = Convert.ToDouble(posdata.TotalMaterialCost) Else r.TotalMaterialCost = 0
            If Not posdata.IsTotalEquipmentCostNull Then r.TotalEquipmentCost = Convert.ToDouble(posdata.TotalEquipmentCost) Else r.TotalEquipmentCost = 0
            If Not posdata.IsTotalMaterialReturnNull Then r.TotalMaterialReturn = Convert.ToDouble(posdata.TotalMaterialReturn) Else r.TotalMaterialReturn = 0
            If Not posdata.IsTotalMaterialTransportNull Then r.TotalMaterialTransport = Convert.ToDouble(posdata.TotalMaterialTransport) Else r.TotalMaterialTransport = 0
            If Not posdata.IsTotalContractSupervisionNull Then r.TotalContractSupervision = Convert.ToDouble(posdata.TotalContractSupervision) Else r.TotalContractSupervision = 0
            If Not posdata.IsTotalWorkerWorkNull Then r.TotalWorkerWork = Convert.ToDouble(posdata.TotalWorkerWork) Else r.TotalWorkerWork = 0
            If Not posdata.IsTotalMachinistWorkNull Then r.TotalMachinistWork = Convert.ToDouble(posdata.TotalMachinistWork) Else r.TotalMachinistWork = 0
            If Not posdata.IsTotalOverheadsNull Then r.TotalOverheads = Convert.ToDouble(posdata.TotalOverheads) Else r.TotalOverheads = 0
            If Not posdata.IsTotalProfitNull Then r.TotalProfit = Convert.ToDouble(posdata.TotalProfit) Else r.TotalProfit = 0
            If Not posdata.IsTotalCostNull Then r.TotalCost = Convert.ToDouble(posdata.TotalCost) Else r.TotalCost = 0

            ' WorkVolume feeds the FromTask rate scaling in LoadARPS, where its absolute value is
            ' used. A null volume becomes 0, and every FromTask rate on that position then becomes
            ' 0 as well.
            If Not posdata.IsWorkVolumeNull Then r.WorkVolume = Convert.ToDouble(posdata.WorkVolume) Else r.WorkVolume = 0
            If Not posdata.IsisResourceNull Then r.isResource = posdata.isResource Else r.isResource = False
            If Not posdata.IsDeterminantABCNull Then r.DeterminantABC = posdata.DeterminantABC Else r.DeterminantABC = 0
            If Not posdata.IsSubNormNull Then r.SubNorm = Convert.ToDouble(posdata.SubNorm) Else r.SubNorm = 0
            If Not posdata.IsNPosNull Then r.NPos = posdata.NPos Else r.NPos = String.Empty
            If Not posdata.IsNSmetaNull Then r.NSmeta = posdata.NSmeta Else r.NSmeta = String.Empty
            ' Unlike the columns above, null Deleted, PrevScode, NextScode and TypeId are not
            ' defaulted. The object keeps whatever value it already had.
            If Not posdata.IsDeletedNull Then r.Deleted = posdata.Deleted
            If Not posdata.IsPrevScodeNull Then r.PrevScode = posdata.PrevScode
            If Not posdata.IsNextScodeNull Then r.NextScode = posdata.NextScode

            If Not posdata.IsTypeIdNull() Then r.TypeId = posdata.TypeId

        End Sub
        ''' <summary>
        ''' A null TypeId defaults to Salary. Names are cleaned with Misc.ReplaceResForbiddenSymbols
        ''' rather than the chapter/position variant.
        ''' </summary>
        Public Overrides Sub Init(ByVal r As ARPSScheme.Resource, ByVal data As Object)
            Dim resdata As dsSmetaSS.Resource_GetByPositionIdRow = data
            If Not resdata.IsLineNull Then r.Line = resdata.Line Else r.Line = 0
            If Not resdata.IsCodeNull Then r.Code = resdata.Code Else r.Code = String.Empty
            If Not resdata.IsNameNull Then r.Name = Misc.ReplaceResForbiddenSymbols(resdata.Name, "_") Else r.Name = String.Empty
            If Not resdata.IsMeasureNull Then r.Measure = resdata.Measure Else r.Measure = String.Empty
            If Not resdata.IsTypeIdNull Then r.TypeId = resdata.TypeId Else r.TypeId = ARPSScheme.Resource.ETypeId.Salary

            ' Machinist-salary resources always get zero prices and total cost, whatever the
            ' database holds.
            If r.TypeId = ARPSScheme.Resource.ETypeId.MachinistSalary Then
                r.NormPrice = 0
                r.FactPrice = 0
                r.RegionalPrice = 0
                r.TotalCost = 0
            Else
                If Not resdata.IsNormPriceNull Then r.NormPrice = Convert.ToDouble(resdata.NormPrice) Else r.NormPrice = 0
                If Not resdata.IsFactPriceNull Then r.FactPrice = Convert.ToDouble(resdata.FactPrice) Else r.FactPrice = 0
                If Not resdata.IsRegionalPriceNull Then r.RegionalPrice = Convert.ToDouble(resdata.RegionalPrice) Else r.RegionalPrice = 0
                If Not resdata.IsTotalCostNull Then r.TotalCost = Convert.ToDouble(resdata.TotalCost) Else r.TotalCost = 0
            End If
            ' RatePerVolume is stored as read. For FromTask assignments, LoadARPS later multiplies
            ' the assignment's rate by the absolute work volume.
            If Not resdata.IsRatePerVolumeNull Then r.RatePerVolume = Convert.ToDouble(resdata.RatePerVolume) Else r.RatePerVolume = 0
            If Not resdata.IsFromTaskNull Then r.FromTask = resdata.FromTask Else r.FromTask = False
            If Not resdata.IsDeletedNull Then r.Deleted = resdata.Deleted

        End Sub
        Public Overrides Sub Init(ByVal r As ARPSScheme.Comment, ByVal data As Object)
            Dim cmdata As dsSmetaSS.Comment_GetByParentRow = data
            If Not cmdata.IsLineNull Then r.Line = cmdata.Line Else r.Line = 0
            ' The comment text goes into the member pe; a null comment becomes an empty string.
            If Not cmdata.IsCommentNull Then r.pe = cmdata.Comment Else r.pe = String.Empty
        End Sub
        ''' <summary>
        ''' data is typed Object, so every Is...Null and value access is resolved late-bound at run
        ''' time against whichever estimate row was passed in. A row type lacking one of these
        ''' members fails at run time, and Nothing cannot be accessed at all.
        ''' </summary>
        Public Overrides Sub Init(ByVal r As ARPSScheme.DocumentID, ByVal data As Object)
            Dim obj As Object = data
            If Not obj.IsDogNoNull() Then r.DogNo = obj.DogNo Else r.DogNo = String.Empty
            If Not obj.IsDogNameNull() Then r.DogName = obj.DogName Else r.DogName = String.Empty
            If Not obj.IsObjAddressNull() Then r.ObjAddress = obj.ObjAddress Else r.ObjAddress = String.Empty
            If Not obj.IsDocNoNull Then r.DocNo = obj.DocNo Else r.DocNo = String.Empty
            If Not obj.IsDocNameNull Then r.DocName = obj.DocName Else r.DocName = String.Empty
            If Not obj.IsCustOrgNull Then r.CustOrg = obj.CustOrg Else r.CustOrg = String.Empty
            If Not obj.IsCustomerNull Then r.Customer = obj.Customer Else r.Customer = String.Empty
            If Not obj.IsContrOrgNull Then r.ContrOrg = obj.ContrOrg Else r.ContrOrg = String.Empty
            If Not obj.IsContractorNull Then r.Contractor = obj.Contractor Else r.Contractor = String.Empty
            If Not obj.IsSubContrOrgNull Then r.SubContrOrg = obj.SubContrOrg Else r.SubContrOrg = String.Empty
            If Not obj.IsSubContractorNull Then r.SubContractor = obj.SubContractor Else r.SubContractor = String.Empty
            If Not obj.IsAutorNull Then r.Autor = obj.Autor Else r.Autor = String.Empty
            If Not obj.IsControlerNull Then r.Controler = obj.Controler Else r.Controler = String.Empty
            If Not obj.IsCostNull Then r.Cost = obj.Cost Else r.Cost = 0
            If Not obj.IsPricePeriodNull Then r.PricePeriod = obj.PricePeriod Else r.PricePeriod = 0
            ' A null Period is replaced by the current local time at the moment of loading, so
            ' repeated loads can give different values.
            If Not obj.IsPeriodNull Then r.Period = obj.Period Else r.Period = DateTime.Now
            If Not obj.IsBuildCodeNull Then r.BuildCode = obj.BuildCode Else r.BuildCode = String.Empty
            If Not obj.IsBuildNameNull Then r.BuildName = obj.BuildName Else r.BuildName = String.Empty
            If Not obj.IsJustificationNull Then r.Justification = obj.Justification Else r.Justification = String.Empty
            If Not obj.IsNormBaseNull Then r.NormBase = obj.NormBase Else r.NormBase = String.Empty
        End Sub
        ''' <summary>
        ''' data must be a Smeta_GetByProjectCodeRow; the conversion fails for the row type that
        ''' GetSmetaId returns in the explicit-id path.
        ''' </summary>
        Public Overrides Sub Init(ByVal r As ARPSScheme.StdID, ByVal data As Object)
            Dim nsmetadata As dsSmetaSS.Smeta_GetByProjectCodeRow = data
            If Not nsmetadata.IsNameNull Then r.Name = nsmetadata.Name Else r.Name = String.Empty
            If Not nsmetadata.IsProgNameNull Then r.ProgName = nsmetadata.ProgName Else r.ProgName = String.Empty
            If Not nsmetadata.IsProgVersNull Then r.ProgVers = nsmetadata.ProgVers Else r.ProgVers = String.Empty
        End Sub

        ''' <summary>
        ''' Writes back three sets of rows through stored-procedure calls: the estimate's SmetaType,
        ''' per-resource measure coefficients keyed by resource Code, and per-position work-volume
        ''' coefficients keyed by SN. It returns False without writing anything when no estimate id
        ''' resolves. Each row is one separate call.
        ''' </summary>
        Public Overrides Function SaveDataSet(ds As dsARPS, Optional localSmetaID As Guid? = Nothing) As Boolean
            Dim curSmetaId As Integer = 0
            Dim smetaSCode As String = String.Empty
            Dim smetaData As Object = Nothing
            GetSmetaId(curSmetaId, smetaSCode, smetaData)
            If curSmetaId = 0 Then Return False

            For Each r As dsARPS.SettingsRow In ds.Settings
                spAdapter.SmetaSettings_Update(curSmetaId, r.SmetaType)
            Next

            For Each r As dsARPS.ResourceRow In ds.Resource.Rows
                spAdapter.ResourceCountMeasureCoeff_Update(curSmetaId, r.Code, r.MeasureCoeff, r.NewMeasure)
            Next

            For Each r As dsARPS.PositionRow In ds.Position.Rows
                spAdapter.WorkVolumeMeasureCoeff_Update(curSmetaId, r.SN, r.MeasureCoeff, r.NewMeasure)
            Next

            Return True
        End Function
        ''' <summary>
        ''' Appends rows to ds without clearing what it already holds. The three sources are
        ''' settings, resource measure coefficients and position work-volume coefficients, all for
        ''' the resolved estimate.
        ''' </summary>
        Public Overrides Function ReadDataSet(ds As dsARPS, Optional localSmetaID As Guid? = Nothing) As Boolean
            Dim curSmetaId As Integer = 0
            Dim smetaSCode As String = String.Empty
            Dim smetaData As Object = Nothing
            GetSmetaId(curSmetaId, smetaSCode, smetaData)
            If curSmetaId = 0 Then Return False


            Dim settings As dsSmetaSS.SmetaSettings_SelectBySmetaIdDataTable = smetaSettingsAdapter.GetData(curSmetaId)
            For Each r As dsSmetaSS.SmetaSettings_SelectBySmetaIdRow In settings.Rows
                Dim row = ds.Settings.NewSettingsRow()
                row.SmetaType = r.SmetaType
                ds.Settings.Rows.Add(row)
            Next

            Dim rescoeffs As dsSmetaSS.ResourceCountMeasureCoeff_SelectBySmetaIdDataTable = resourceCoeffAdapter.GetData(curSmetaId)
            For Each r As dsSmetaSS.ResourceCountMeasureCoeff_SelectBySmetaIdRow In rescoeffs.Rows
                Dim row = ds.Resource.NewResourceRow
                row.Code = r.ResourceCode
                ' The database MeasureCoeff is converted to Double here, the same way the cost
                ' columns are converted in Init(Position).
                row.MeasureCoeff = Convert.ToDouble(r.MeasureCoeff)
                row.NewMeasure = r.NewMeasure
                ds.Resource.Rows.Add(row)
            Next

            Dim poscoeffs As dsSmetaSS.WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable = positionCoeffAdapter.GetData(curSmetaId)
            For Each r As dsSmetaSS.WorkVolumeMeasureCoeff_SelectBySmetaIdRow In poscoeffs.Rows
                Dim row = ds.Position.NewPositionRow
                row.SN = r.SN
                row.MeasureCoeff = Convert.ToDouble(r.MeasureCoeff)
                row.NewMeasure = r.NewMeasure
                ds.Position.Rows.Add(row)
            Next

            ' AcceptChanges marks every appended row Unchanged, so ds starts with no pending
            ' changes; only later edits show up as modified.
            ds.AcceptChanges()
            Return True
        End Function

        ''' <summary>
        ''' The only caller that asks GetSmetaId to show the empty-project-code message. An estimate
        ''' counts as found only for a positive id, so an explicit SmetaId of 0 or below reports
        ''' False.
        ''' </summary>
        Public Overrides Function FindSmeta() As Boolean
            Dim curSmetaId As Integer = 0
            Dim smetaSCode As String = String.Empty
            Dim smetaData As Object = Nothing
            GetSmetaId(curSmetaId, smetaSCode, smetaData, True)
            If curSmetaId > 0 Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Starts the recursive load at stm.SObjects; the sub-objects found are attached beneath
        ''' it.
        ''' </summary>
        Public Function LoadSTM(stm As STM, VersionId As Integer) As Boolean
            Return LoadSObjects(stm.SObjects, VersionId)
        End Function

        ''' <summary>
        ''' Depth-first: each child row is added to parentObject.subobjects and is then expanded
        ''' before its next sibling is read. OutlineLevel is the parent's level plus 1. For example,
        ''' children of a level-0 root are level 1 and their children are level 2. Adapter
        ''' exceptions are not caught here and reach the caller.
        ''' </summary>
        Public Function LoadSObjects(parentObject As STM.SObject, VersionId As Integer) As Boolean
            Dim sobjects = stmAdapter.GetData(parentObject.Id, VersionId)
            Dim res = True
            For Each row As dsSmetaSS.SObjects_GetByParentIdRow In sobjects.Rows
                Dim sObj As New STM.SObject() With {
                    .Id = row.id,
                    .OutlineLevel = parentObject.OutlineLevel + 1,
                    .Code = row.Code,
                    .Name = row.Name
                }
                parentObject.subobjects.Add(sObj)
                ' res is combined with And, so once a nested call returns False the loop stops and
                ' False propagates up through every level.
                res = res And LoadSObjects(sObj, VersionId)
                If Not res Then
                    Return False
                End If
            Next
            Return res
        End Function

        ''' <summary>
        ''' The connection passed to the constructor. All adapter fields below were given this same
        ''' connection there.
        ''' </summary>
        Private connection As SqlConnection
        Private spAdapter As New dsSmetaSSTableAdapters.SPAdapter
        Private smetaByProjAdapter As New dsSmetaSSTableAdapters.Smeta_GetByProjectCodeTableAdapter
        Private smetaAdapter As New dsSmetaSSTableAdapters.Smeta_GetBySmetaIdTableAdapter
        Private chapterAdapter As New dsSmetaSSTableAdapters.Chapter_GetBySmetaIdTableAdapter
        Private positionAdapter As New dsSmetaSSTableAdapters.Position_GetByChapterIdTableAdapter
        Private resourceAdapter As New dsSmetaSSTableAdapters.Resource_GetByPositionIdTableAdapter
        Private limitAdapter As New dsSmetaSSTableAdapters.Limit_GetByParentTableAdapter
        Private coeffAdapter As New dsSmetaSSTableAdapters.Coeff_GetByParentTableAdapter
        Private commentAdapter As New dsSmetaSSTableAdapters.Comment_GetByParentTableAdapter
        Private smetaSettingsAdapter As New dsSmetaSSTableAdapters.SmetaSettings_SelectBySmetaIdTableAdapter
        Private positionCoeffAdapter As New dsSmetaSSTableAdapters.WorkVolumeMeasureCoeff_SelectBySmetaIdTableAdapter
        Private resourceCoeffAdapter As New dsSmetaSSTableAdapters.ResourceCountMeasureCoeff_SelectBySmetaIdTableAdapter
        Private stmAdapter As New dsSmetaSSTableAdapters.SObjects_GetByParentIdTableAdapter
        ''' <summary>
        ''' -1 means "resolve through the active project's code". It is fixed by the constructor and
        ''' read by LoadARPS, GetSmetaId and ReadSmetaDocumentSettings to pick the branch.
        ''' </summary>
        Private SmetaId As Integer = -1
    End Class
End Namespace
