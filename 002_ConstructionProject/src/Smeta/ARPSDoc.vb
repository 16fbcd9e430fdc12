' Models one estimate document in memory as a graph of chapters, positions, shared resources and
' resource assignments, with correction coefficients and limit costs at document, chapter and
' position level. The nested constructors link the objects to each other as they are created: a
' Chapter registers in its ARPSDoc, a Position in its chapter and in the document's number index,
' and a ResourceAssignment in its position and in a Resource shared by code. Prepare first marks
' storno resources, then runs Position.Calculate on every position of every chapter, and finally
' rolls position figures up into chapter and document Totals. Position.Calculate runs its steps in
' a fixed order: coefficients, overheads 1 and 2, combined overheads, profit, limit costs, then
' the "other" counters. Each step is guarded by a CalcStatus flag, so it runs once per position.
' LoadEdited merges coefficients, limit costs and measure settings from an edited dsARPS before
' that calculation.
Namespace Smeta
    ''' <summary>
    ''' Root of the document graph; the nested constructors fill most of its collections rather than
    ''' the loader directly. ChaptersByNo and PositionsByNo are keyed by the 1-based SN that Chapter
    ''' and Position give themselves, and Resources is keyed by resource code and filled through
    ''' Position.AddAssignment.
    ''' </summary>
    Friend Class ARPSDoc
#Region "Свойства документа при загрузке из UASTS"
        ''' <summary>
        ''' When this stays Guid.Empty and UASTS_DOCUMS_TopLevel stays False, isUASTS reports False.
        ''' </summary>
        Public UASTS_DOCUMS_ID As Guid
        Public UASTS_DOCUMS_ParetntID As Guid
        Public UASTS_DOCUMS_TopLevel As Boolean = False
        Public UASTS_DOCUMS_TIP As Int16
        Public UASTS_DOCUMS_KZ As Boolean = False

        ''' <summary>The document's id as text (upper case), as tasks and roll-up links store it.</summary>
        Public ReadOnly Property UASTS_ID As String
            Get
                ' Guid.ToString gives the hyphenated default format, and upper-casing it makes
                ' comparisons against stored text independent of case.
                Return UASTS_DOCUMS_ID.ToString().ToUpper()
            End Get
        End Property
        ''' <summary>
        ''' True when the document has a non-empty id, or when it is marked top level even without
        ''' an id.
        ''' </summary>
        Public ReadOnly Property isUASTS() As Boolean
            Get
                Return Not UASTS_DOCUMS_ID.Equals(Guid.Empty) OrElse UASTS_DOCUMS_TopLevel
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Read throughout the calculation (Chapter.Tasks, Position.Linked, overhead and profit
        ''' steps), so it has to be set before any of them runs; the constructor is the only place
        ''' shown that assigns it.
        ''' </summary>
        Public Settings As SmetaLoadSettings
        ''' <summary>
        ''' Threshold compared with each Coeff.Order and LimitCost.Order. At Integer.MaxValue every
        ''' coefficient and limit cost takes part; lowering it makes coefficients of higher Order
        ''' return their base unchanged, or 0 for overheads 1 and 2, and makes limit costs of higher
        ''' Order do nothing.
        ''' </summary>
        Public CoeffOrder As Integer = Integer.MaxValue
        ''' <summary>
        ''' Order handed to each coefficient that LoadEdited creates, per coefficient type;
        ''' LoadEdited looks it up by type without a ContainsKey check, so it relies on the
        ''' constructor seeding every type.
        ''' </summary>
        Public CorrCoeffOrder As Dictionary(Of ARPSScheme.CoeffType, Integer) = Nothing
        ''' <summary>
        ''' Order handed to each limit cost LoadEdited creates, keyed by the limit cost's name;
        ''' unseen names are added with order 1 on first use.
        ''' </summary>
        Public LimitCostOrder As Dictionary(Of String, Integer) = Nothing
        Public DocDescr As DocumentID
        Public Chapters As New List(Of Chapter)
        Public ChaptersByNo As New Dictionary(Of Integer, Chapter)
        Public CorrCoeffs As New Coeffs
        Public LimitCosts As New List(Of LimitCost)
        Public Positions As New Dictionary(Of String, Position)
        ''' <summary>
        ''' Keyed by position SN. Positions built by a UASTS loader get an SN but are not entered
        ''' here, so LoadEdited's position numbers and ranges cannot reach them.
        ''' </summary>
        Public PositionsByNo As New Dictionary(Of Integer, Position)
        Public PositionsBySCode As New Dictionary(Of String, Position)
        ''' <summary>
        ''' One Resource per code, shared by every assignment with that code across all chapters;
        ''' MarkStornedResources and the favourite checks work on these shared objects.
        ''' </summary>
        Public Resources As New Dictionary(Of String, Resource)
        ''' <summary>
        ''' Filled by CalcTotals through Totals.Calc(ARPSDoc) at the end of Calculate.
        ''' </summary>
        Public docTotals As New Totals
        Public Comments As New List(Of String)
        Public DocNo As String = String.Empty
        Public Loaded As Boolean = False

        ''' <summary>
        ''' Shared by every ARPSDoc instance, so Position.CalcFavoritesCounters reads
        ''' CalcPositionCostFromResources from here and not from the document's own Settings.
        ''' </summary>
        Public Shared DocSettings As New SmetaDocSettings

        ''' <summary>
        ''' Stores the load settings and seeds the order tables; the chapters, positions and
        ''' resources are added later by their own constructors.
        ''' </summary>
        Public Sub New(ByVal loadSettings As SmetaLoadSettings)
            Try
                Me.Settings = loadSettings
                ' Replaces the Nothing defaults, so LoadEdited can index and add to both tables.
                CorrCoeffOrder = New Dictionary(Of ARPSScheme.CoeffType, Integer)
                LimitCostOrder = New Dictionary(Of String, Integer)
                ' Each of the eight types that Coeffs pre-creates gets order 1, so the lookup in
                ' LoadEdited finds any type a Coeffs list can hold.
                CorrCoeffOrder.Add(ARPSScheme.CoeffType.Inflation, 1)
                CorrCoeffOrder.Add(ARPSScheme.CoeffType.Overheads, 1)
                CorrCoeffOrder.Add(ARPSScheme.CoeffType.Overheads1, 1)
                CorrCoeffOrder.Add(ARPSScheme.CoeffType.Overheads2, 1)
                CorrCoeffOrder.Add(ARPSScheme.CoeffType.Profit, 1)
                CorrCoeffOrder.Add(ARPSScheme.CoeffType.Winter, 1)
                CorrCoeffOrder.Add(ARPSScheme.CoeffType.WorkConditions, 1)
                CorrCoeffOrder.Add(ARPSScheme.CoeffType.Other, 1)
            Catch ex As Exception
                ' The error is reported and not rethrown, so the caller still receives the object,
                ' possibly with the order tables only partly seeded.
                Misc.ShowExtError(ex.Message, ex.ToString())
            End Try
        End Sub

        ''' <summary>
        ''' Entry point for recalculation; storno marking must run first because
        ''' MarkStornedResources reads Resource.SumCost, which is cached on first read and is
        ''' therefore taken from prices before coefficients are applied.
        ''' </summary>
        Public Sub Prepare()
            Try
                ' Failures from either step are reported through Misc.ShowExtError and do not
                ' reach the caller.
                MarkStornedResources()
                Calculate()
            Catch ex As Exception
                Misc.ShowExtError(ex.Message, ex.ToString())
            End Try
        End Sub

        ''' <summary>
        ''' Totals.Calc adds into docTotals instead of resetting it, so the sum is exact only when
        ''' docTotals starts at zero.
        ''' </summary>
        Private Sub CalcTotals()
            docTotals.Calc(Me)
        End Sub

        ''' <summary>
        ''' Walks Chapter.Positions (every position, not the filtered Tasks); a position already
        ''' fully calculated as a linked position of another one skips its work because of its
        ''' CalcStatus.
        ''' </summary>
        Private Sub Calculate()
            For Each ch As Chapter In Chapters
                For Each p As Position In ch.Positions
                    p.Calculate()
                Next
            Next
            ' Totals are built last, after every position has its corrected figures and cached
            ' Cost.
            CalcTotals()
        End Sub

        ''' <summary>
        ''' Reruns only the favourite/other split for every position; CalcFavoritesCounters has no
        ''' CalcStatus guard, so it recalculates even on fully calculated positions, for example
        ''' after favourite flags change.
        ''' </summary>
        Public Sub CalcFavoritesCounters()
            For Each ch As Chapter In Chapters
                For Each p As Position In ch.Positions
                    p.CalcFavoritesCounters()
                Next
            Next
        End Sub

        ''' <summary>
        ''' Marks storno resources in two passes. A resource with a negative RatePerVolume is a
        ''' storno itself; each storno then also marks one non-storno partner, found first by equal
        ''' Name and otherwise by a SumCost that cancels it out.
        ''' </summary>
        Private Sub MarkStornedResources()
            Dim resByName As New Dictionary(Of String, Resource)
            Dim stornedList As New List(Of Resource)
            ' First pass: storno resources are collected, and the remaining resources are indexed
            ' by name, where the first resource seen with a given name is the one kept.
            For Each r As Resource In Resources.Values
                If r.RatePerVolume < 0 Then
                    r.Storno = True
                    stornedList.Add(r)
                ElseIf Not resByName.ContainsKey(r.Name) Then
                    resByName.Add(r.Name, r)
                End If
            Next
            ' Second pass: the storno resources are examined in the order collected.
            For Each sr As Resource In stornedList
                ' A same-named non-storno resource is preferred over any cost match.
                If resByName.ContainsKey(sr.Name) Then
                    resByName(sr.Name).Storno = True
                Else
                    ' Without a name match, the first non-storno resource whose SumCost almost
                    ' cancels the storno's is marked.
                    For Each r As Resource In resByName.Values
                        ' Example: r.SumCost 1000 and sr.SumCost -999.5 give |0.5| < 1.0, so r is
                        ' marked; if r.SumCost is zero or negative the right side is not positive
                        ' and this test can never hold.
                        If Math.Abs(r.SumCost + sr.SumCost) < r.SumCost * 0.001 Then
                            r.Storno = True
                            ' At most one partner is marked per storno resource.
                            Exit For
                        End If
                    Next
                End If
            Next
        End Sub

        ''' <summary>
        ''' Merges edits from a dsARPS into the loaded document in three parts: coefficients, limit
        ''' costs, then per-position measure settings. It is meant to run before Prepare, because
        ''' the calculation reads the lists and measure values changed here.
        ''' </summary>
        Public Sub LoadEdited(ByVal editDS As dsARPS)
            Try
                ' An empty Coeff table leaves every existing coefficient in place.
                If editDS.Coeff.Rows.Count > 0 Then
                    ' Only the document-level lists of types that appear in the edited rows are
                    ' emptied; other types keep their coefficients, and position-level lists are
                    ' not emptied, so entries targeted at positions are appended to what those
                    ' lists hold.
                    For Each dr As dsARPS.CoeffRow In editDS.Coeff.Rows
                        CorrCoeffs(CType(dr.CoeffType, ARPSScheme.CoeffType)).Clear()
                    Next
                    For Each dr As dsARPS.CoeffRow In editDS.Coeff.Rows
                        ' Coeff.Create marks the coefficient as Additional, which makes
                        ' Position.ApplyCoeffs and ResourceAssignment.ApplyCoeffs use it from
                        ' position-level lists.
                        Dim newCoeff As Coeff = Coeff.Create(dr)
                        ' A row without a position list becomes a document-wide coefficient.
                        If dr.IsPositionsNull() OrElse String.IsNullOrEmpty(dr.Positions) Then
                            If newCoeff IsNot Nothing Then
                                CorrCoeffs(newCoeff.CoeffType).Add(newCoeff)
                            End If
                        Else
                            ' The position list is comma-separated numbers or ranges; "3,5-7"
                            ' reaches SN 3, 5, 6 and 7. A non-numeric start gives fromNo -1 and
                            ' the item is skipped, a missing or non-numeric end makes it a single
                            ' number, and a range whose end is below its start adds nothing.
                            For Each t As String In dr.Positions.Split(","c)
                                Dim fromNo As Integer = -1
                                Dim toNo As Integer = -1
                                Dim parts As String() = t.Split("-"c)
                                If IsNumeric(parts(0)) Then fromNo = CInt(parts(0))
                                toNo = fromNo
                                If parts.Length > 1 AndAlso IsNumeric(parts(1)) Then toNo = CInt(parts(1))
                                If fromNo > 0 Then
                                    For n As Integer = fromNo To toNo
                                        ' Numbers with no matching position are ignored silently.
                                        If PositionsByNo.ContainsKey(n) Then
                                            PositionsByNo(n).CorrCoeffs(newCoeff.CoeffType).Add(newCoeff)
                                        End If
                                    Next
                                End If
                            Next
                        End If
                        ' The order from CorrCoeffOrder replaces whatever Order Coeff.Create read
                        ' from the row, so all edited coefficients of one type share one order (1
                        ' unless the table was changed).
                        newCoeff.Order = CorrCoeffOrder(newCoeff.CoeffType)
                    Next
                End If

                ' When the edited table has rows, it replaces every document-level limit cost; an
                ' empty table leaves them untouched.
                If editDS.LimitCost.Rows.Count > 0 Then
                    LimitCosts.Clear()
                    For Each dr As dsARPS.LimitCostRow In editDS.LimitCost.Rows
                        Dim lc As LimitCost = LimitCost.Create(dr)
                        If Not LimitCostOrder.ContainsKey(lc.Name) Then
                            LimitCostOrder.Add(lc.Name, 1)
                        End If
                        If lc IsNot Nothing Then
                            LimitCosts.Add(lc)
                        End If
                        ' As with coefficients, the per-name order from LimitCostOrder overrides
                        ' any Order read from the row.
                        lc.Order = LimitCostOrder(lc.Name)
                    Next
                End If

                ' Rows are matched to positions by SN; rows whose SN has no position are ignored.
                ' The new MeasureCoeff feeds Volume, DirectCost and the per-unit rates.
                For Each r As dsARPS.PositionRow In editDS.Position.Rows
                    If PositionsByNo.ContainsKey(CInt(r.SN)) Then
                        Dim pos As Position = PositionsByNo(CInt(r.SN))
                        pos.MeasureCoeff = r.MeasureCoeff
                        pos.NewMeasure = r.NewMeasure
                    End If
                Next
            Catch ex As Exception
                ' Any failure ends the merge with a fixed message box; whatever was applied before
                ' the failure stays applied.
                MsgBox("Не удалось загрузить параметры сметы" & vbCrLf & "Проверьте корректность ввода данных в окне 'Редактирование параметров сметы'", MsgBoxStyle.OkOnly)
            End Try
        End Sub

        ''' <summary>
        ''' Holds the options that steer loading and calculation. Only three of them are persisted,
        ''' through shared properties that read and write stored items, and LoadSettings copies
        ''' those three into a new instance, leaving the rest at their field defaults.
        ''' </summary>
        Public Class SmetaLoadSettings

            ''' <summary>
            ''' The numeric values match the first argument of each SettingValue in
            ''' svl_ReversalPositionsBehavior.GetList, and the names match the text stored by
            ''' _ReversalPositionsBehavior.
            ''' </summary>
            Public Enum eReversalPositionsBehavior
                AsIs = 0
                ConvertToLastPositionResources = 1
                CreateAssignmentOnReversalPosition = 2
            End Enum

            Public Class svl_ReversalPositionsBehavior
                ''' <summary>
                ''' Returns one entry per enum value, in enum order, pairing its number and name
                ''' with a localized label from the resource strings.
                ''' </summary>
                Friend Shared Function GetList() As List(Of SettingValue)
                    Return New List(Of SettingValue) From
                        {
                            New SettingValue(0, eReversalPositionsBehavior.AsIs.ToString(), My.Resources.strings.Reversal_AsIs),
                            New SettingValue(1, eReversalPositionsBehavior.ConvertToLastPositionResources.ToString(), My.Resources.strings.Reversal_Convert),
                            New SettingValue(2, eReversalPositionsBehavior.CreateAssignmentOnReversalPosition.ToString(), My.Resources.strings.Reversal_Create)
                        }
                End Function
            End Class

            ''' <summary>
            ''' NotLoad makes storno positions drop out of Chapter.Tasks and report Linked as True;
            ''' LoadAbs keeps them as tasks.
            ''' </summary>
            Public Enum eStornBehavior
                NotLoad = 0
                LoadAbs = 1
            End Enum

            'Настройки обработки сторно позиций
            Public ReversalPositionsBehavior As eReversalPositionsBehavior = eReversalPositionsBehavior.AsIs

            ''' <summary>
            ''' With the default LoadAbs, Chapter.Tasks keeps storno positions, and
            ''' LinkedPositionsCost counts a linked storno position only under
            ''' ConvertToLastPositionResources.
            ''' </summary>
            Public StornBehavior As eStornBehavior = eStornBehavior.LoadAbs
            Public GroupReversalPositionsOnTask As String = My.Resources.strings.SMETA_ResourcesSumTask

            Public AddFromXml As Boolean = False

            ''' <summary>
            ''' A missing or unparseable stored value yields ConvertToLastPositionResources, while a
            ''' SmetaLoadSettings made with New starts at AsIs; the two defaults differ.
            ''' </summary>
            Friend Shared Property _ReversalPositionsBehavior() As eReversalPositionsBehavior
                Get
                    Dim ret As eReversalPositionsBehavior = eReversalPositionsBehavior.ConvertToLastPositionResources
                    ' Enum.TryParse accepts a name or a number, and on failure it overwrites ret
                    ' with 0 (AsIs), which is why the fallback is assigned again afterwards.
                    If Not [Enum].TryParse(SM.settingsStoreManager.GetItem("ReversalPositionsBehavior"), ret) Then ret = eReversalPositionsBehavior.ConvertToLastPositionResources
                    Return ret
                End Get
                Set(ByVal value As eReversalPositionsBehavior)
                    ' Stored as the enum name, which TryParse reads back.
                    SM.settingsStoreManager.SetItem("ReversalPositionsBehavior", value.ToString())
                End Set
            End Property

            'Настройка вычисления коэфф. пересчета
            Public LoadByChapters As Boolean = False

            ''' <summary>
            ''' Persisted flag; the getter passes False as the fallback when the item is absent.
            ''' </summary>
            Friend Shared Property _LoadByChapters() As Boolean
                Get
                    Return SM.settingsStoreManager.GetBool("LoadByChapters", False)
                End Get
                Set(ByVal value As Boolean)
                    SM.settingsStoreManager.SetItem("LoadByChapters", value)
                End Set
            End Property

            'Вычисление связанных позиций
            Public CalcLinkedPositions As Boolean = False

            'Расчет показателей позиций
            Public ApplyCoeffs As Boolean = False
            ''' <summary>
            ''' Neither this flag nor ApplyCoeffs above is read by the calculation code shown here.
            ''' </summary>
            Public CalcOthers As Boolean = False
            ''' <summary>
            ''' When True, CalcFavoritesCounters keeps basic and machinist salary and work apart;
            ''' when False it merges them into OtherSalary and OtherWork.
            ''' </summary>
            Public UseAdditionalResourceTypes As Boolean = False

            ''' <summary>
            ''' When False, overheads 1 and 2 become 0 and the combined overheads are taken from the
            ''' loaded TotalOverheads without any coefficients.
            ''' </summary>
            Public CalcOverheads As Boolean = True
            ''' <summary>
            ''' When False, profit is taken from the loaded TotalProfit without any coefficients.
            ''' </summary>
            Public CalcProfit As Boolean = True
            ''' <summary>
            ''' When False, BaseCost is the loaded (or overridden) CorrectedTotalCost and not the
            ''' sum of corrected cost, overheads and profit.
            ''' </summary>
            Public CalcTotalCost As Boolean = True

            'Вычисления в формате КЗ
            Public KZCalc As Boolean = False

            ''' <summary>
            ''' Persisted flag; the getter passes False as the fallback when the item is absent.
            ''' </summary>
            Friend Shared Property _KZCalc() As Boolean
                Get
                    Return SM.settingsStoreManager.GetBool("KZCalc", False)
                End Get
                Set(ByVal value As Boolean)
                    SM.settingsStoreManager.SetItem("KZCalc", value)
                End Set
            End Property

            ''' <summary>
            ''' Builds a settings object from the persisted values. Every other option, including
            ''' the Calc* switches, keeps its field default, and AddFromXml is always set True here.
            ''' </summary>
            Shared Function LoadSettings() As SmetaLoadSettings
                Dim ret As New SmetaLoadSettings
                ret.ReversalPositionsBehavior = _ReversalPositionsBehavior
                ret.LoadByChapters = _LoadByChapters
                ret.KZCalc = _KZCalc

                ret.AddFromXml = True
                Return ret
            End Function
        End Class

        'Настройки представления таблиц, вызвавших пересчет
        Public Class SmetaDocSettings
            'Настройки представления основной таблицы
            Public SmetaType As ESmetaType  'отчет 4.2.1. '4.2.2, '4.2.3 или '4.2.5
            ''' <summary>
            ''' Selects which branch Position.CalcFavoritesCounters takes: subtracting favourite
            ''' resources from the corrected totals, or summing non-favourite resources directly.
            ''' </summary>
            Public CalcPositionCostFromResources As Boolean = False

        End Class

        'Структура данных для формирования 4.2.4.
        Public Class Totals
            'поля для привязки к таблице
            Public No As String = String.Empty

            'Для раздела No содержит "РАЗДЕЛ "+No 
            Public Code As String = String.Empty

            ''' <summary>
            ''' Holds the document number for document totals, the chapter name for chapter totals,
            ''' and the position name for position totals.
            ''' </summary>
            Public Name As String = String.Empty
            ''' <summary>
            ''' Cost is the sum of each position's Cost (BaseCost plus counted linked-position
            ''' cost).
            ''' </summary>
            Public Cost As Double = 0 'Полная стоимость
            Public LinkedPositionsCost As Double = 0 'Стоимость по связанным позициям
            Public StornedLinkedPositionsCost As Double = 0
            Public AddedLinkedPositionsCost As Double = 0

            Public CorrectedDirectCosts As Double = 0
            Public CorrectedMaterialCost As Double = 0
            Public CorrectedBasicSalary As Double = 0
            Public CorrectedMachineryCost As Double = 0
            Public CorrectedMachinistSalary As Double = 0
            Public CorrectedBaseWork As Double = 0
            Public CorrectedMachinistWork As Double = 0
            Public CorrectedOverheads As Double = 0
            Public CorrectedProfit As Double = 0

            Public OtherMachineryCost As Double = 0
            Public OtherMaterialCost As Double = 0
            Public OtherSalary As Double = 0
            Public OtherWork As Double = 0
            Public OtherCost As Double = 0

            ''' <summary>
            ''' Builds document totals by computing each chapter's Totals and adding them here;
            ''' fields are added to, not reset, so this yields a sum only on a fresh Totals.
            ''' </summary>
            Public Sub Calc(ByVal doc As ARPSDoc)
                Name = doc.DocNo
                For Each ch As Chapter In doc.Chapters
                    ' The chapter's own Totals is filled first, so it can be read on its own
                    ' later.
                    ch.Totals.Calc(ch)
                    Add(ch.Totals)
                Next
            End Sub

            ''' <summary>
            ''' Builds chapter totals from Chapter.Tasks, the filtered task list, so positions that
            ''' the filter hides contribute nothing. Code becomes the fixed prefix followed by the
            ''' chapter SN.
            ''' </summary>
            Public Sub Calc(ByVal chapter As Chapter)
                Code = "РАЗДЕЛ " + chapter.SN.ToString()
                Name = chapter.Name
                For Each pos As Position In chapter.Tasks
                    ' Each task's Totals is filled from the task and then added here.
                    pos.Totals.Calc(pos)
                    Add(pos.Totals)
                Next
            End Sub

            ''' <summary>
            ''' Copies the position's identity and adds its figures. Reading p.Cost computes and
            ''' caches it if needed, so this must run after Position.Calculate for the cached value
            ''' to include coefficients.
            ''' </summary>
            Public Sub Calc(ByVal p As Position)
                No = p.Number
                Code = p.Code
                Name = p.Name
                Cost += p.Cost
                LinkedPositionsCost += p.LinkedPositionsCost
                StornedLinkedPositionsCost += p.StornedLinkedPositionsCost
                AddedLinkedPositionsCost += p.AddedLinkedPositionsCost

                CorrectedDirectCosts += p.CorrectedDirectCosts
                CorrectedMaterialCost += p.CorrectedMaterialCost
                CorrectedBasicSalary += p.CorrectedBasicSalary
                CorrectedMachineryCost += p.CorrectedMachineryCost
                CorrectedMachinistSalary += p.CorrectedMachinistSalary
                CorrectedBaseWork += p.CorrectedBaseWork
                CorrectedMachinistWork += p.CorrectedMachinistWork
                CorrectedOverheads += p.CorrectedOverheads
                CorrectedProfit += p.CorrectedProfit

                OtherMachineryCost += p.OtherMachineryCost
                OtherMaterialCost += p.OtherMaterialCost
                OtherSalary += p.OtherSalary
                OtherWork += p.OtherWork
                OtherCost += p.OtherCost
            End Sub
            ''' <summary>
            ''' Adds only the numeric figures; No, Code and Name of this Totals are left as they
            ''' are.
            ''' </summary>
            Public Sub Add(ByVal t As Totals)
                Cost += t.Cost
                LinkedPositionsCost += t.LinkedPositionsCost
                StornedLinkedPositionsCost += t.StornedLinkedPositionsCost
                AddedLinkedPositionsCost += t.AddedLinkedPositionsCost

                CorrectedDirectCosts += t.CorrectedDirectCosts
                CorrectedMaterialCost += t.CorrectedMaterialCost
                CorrectedBasicSalary += t.CorrectedBasicSalary
                CorrectedMachineryCost += t.CorrectedMachineryCost
                CorrectedMachinistSalary += t.CorrectedMachinistSalary
                CorrectedBaseWork += t.CorrectedBaseWork
                CorrectedMachinistWork += t.CorrectedMachinistWork
                CorrectedOverheads += t.CorrectedOverheads
                CorrectedProfit += t.CorrectedProfit

                OtherMachineryCost += t.OtherMachineryCost
                OtherMaterialCost += t.OtherMaterialCost
                OtherSalary += t.OtherSalary
                OtherWork += t.OtherWork
                OtherCost += t.OtherCost
            End Sub
        End Class

        ''' <summary>
        ''' Document descriptor from the loader, linked both ways with the ARPSDoc it describes.
        ''' </summary>
        Public Class DocumentID
            Inherits ARPSScheme.DocumentID
            Public Doc As ARPSDoc

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByVal data As Object, ByVal Doc As ARPSDoc)
                MyBase.New(initializer, data)
                Me.Doc = Doc
                ' The constructor registers itself on the document, so creating the descriptor is
                ' enough to set ARPSDoc.DocDescr.
                Doc.DocDescr = Me
            End Sub

            ''' <summary>
            ''' Shadows the base member and always returns the current ARPSDoc.DocNo, so later
            ''' changes to the document number are seen here.
            ''' </summary>
            Public Overloads ReadOnly Property DocNo() As String
                Get
                    Return Doc.DocNo
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Chapter of the document. Its CorrCoeffs and LimitCosts form the middle level, which
        ''' overhead and profit calculations fall back to when a position has none of its own, and
        ''' which limit-cost application always includes.
        ''' </summary>
        Public Class Chapter
            Inherits ARPSScheme.Chapter

            Public CorrCoeffs As New Coeffs
            Public LimitCosts As New List(Of LimitCost)
            Public Positions As New List(Of Position)
            ''' <summary>
            ''' Used by OutlineCode to build a dotted path through parent chapters.
            ''' </summary>
            Public ParentChapter As Chapter
            ''' <summary>
            ''' 1-based creation order within the document, assigned in the constructor and used as
            ''' the key in ARPSDoc.ChaptersByNo.
            ''' </summary>
            Public SN As Int32 = 0
            ''' <summary>
            ''' Builds, once, a synthetic Position that stands for the whole chapter: the sum of its
            ''' tasks' figures, one merged assignment per resource code, and the measure of its task
            ''' with the most WorkerWork. A chapter with no positions gets Nothing.
            ''' </summary>
            Public Sub CalcSummary()
                If Not SummayCalculated Then
                    If Positions.Count = 0 Then
                        ChapterAsPosition = Nothing
                        SummayCalculated = True
                        Exit Sub
                    End If
                    ' The search for the task with the most work starts from Positions(0), which
                    ' may itself be filtered out of Tasks.
                    Dim first As Position = Positions(0)
                    ' The Position constructor appends this summary object to this chapter's
                    ' Positions and, since Nothing is not a UASTS loader, also files it under the
                    ' next SN in ARPSDoc.PositionsByNo.
                    ChapterAsPosition = New Position(Nothing, Nothing, Me)
                    ChapterAsPosition.Name = Me.Name
                    ' The summary's SN is replaced by the chapter's SN; its PositionsByNo key
                    ' keeps the number the constructor gave it.
                    ChapterAsPosition.SN = SN
                    Dim assnsDict As New Dictionary(Of String, ResourceAssignment)
                    For Each t As Position In Tasks
                        ' Strictly greater, so among equal WorkerWork the earlier position is
                        ' kept.
                        If t.WorkerWork > first.WorkerWork Then first = t
                        ChapterAsPosition.Cost += t.Cost

                        ChapterAsPosition.CorrectedDirectCosts += t.CorrectedDirectCosts
                        ChapterAsPosition.CorrectedMaterialCost += t.CorrectedMaterialCost
                        ChapterAsPosition.CorrectedBasicSalary += t.CorrectedBasicSalary
                        ChapterAsPosition.CorrectedMachineryCost += t.CorrectedMachineryCost
                        ChapterAsPosition.CorrectedMachinistSalary += t.CorrectedMachinistSalary
                        ChapterAsPosition.CorrectedBaseWork += t.CorrectedBaseWork
                        ChapterAsPosition.CorrectedMachinistWork += t.CorrectedMachinistWork
                        ChapterAsPosition.CorrectedOverheads += t.CorrectedOverheads
                        ChapterAsPosition.CorrectedProfit += t.CorrectedProfit

                        ChapterAsPosition.OtherMachineryCost += t.OtherMachineryCost
                        ChapterAsPosition.OtherMaterialCost += t.OtherMaterialCost
                        ChapterAsPosition.OtherSalary += t.OtherSalary
                        ChapterAsPosition.OtherWork += t.OtherWork
                        ChapterAsPosition.OtherCost += t.OtherCost
                        For Each assn As ResourceAssignment In t.Resources
                            Dim newAssn As ResourceAssignment = Nothing
                            ' Assignments are merged by resource code across all tasks of the
                            ' chapter.
                            If assnsDict.ContainsKey(assn.Code) Then
                                newAssn = assnsDict(assn.Code)
                            Else
                                ' The first assignment with a code is cloned, and its measure,
                                ' shared Resource and corrected prices are copied onto the clone.
                                ' ResCntWCorr starts at 0 so the line below sums every task's
                                ' count, the first one included. For example, counts 2 and 3 for
                                ' the same code give one merged assignment with 5.
                                newAssn = assn.Clone()
                                newAssn.Measure = assn.Measure
                                newAssn.Resource = assn.Resource
                                newAssn.CorrectedFactPrice = assn.CorrectedFactPrice
                                newAssn.CorrectedNormPrice = assn.CorrectedNormPrice
                                newAssn.CorrectedRegionalPrice = assn.CorrectedRegionalPrice
                                newAssn.ResCntWCorr = 0
                                assnsDict.Add(newAssn.Code, newAssn)
                            End If
                            newAssn.ResCntWCorr += assn.ResCntWCorr
                        Next
                    Next
                    ' Volume and measure settings come from the task with the most work, not from
                    ' a sum.
                    ChapterAsPosition.WorkVolume = first.WorkVolume
                    ChapterAsPosition.Measure = first.Measure
                    ChapterAsPosition.MeasureCoeff = first.MeasureCoeff
                    ChapterAsPosition.NewMeasure = first.NewMeasure
                    ChapterAsPosition.Resources = assnsDict.Values.ToList
                    ' Later calls return the cached summary, so changes made after the first call
                    ' are not reflected.
                    SummayCalculated = True
                End If
            End Sub

            ''' <summary>
            ''' Always returns the cached summary, building it on first use.
            ''' </summary>
            Public Overloads Function ToPosition() As Position
                CalcSummary()
                Return ChapterAsPosition
            End Function

            ''' <summary>
            ''' Joins the Numbers from the outermost chapter down with dots; for example, a parent
            ''' with Number "2" and this chapter with "3" give "2.3". A chapter without a parent
            ''' returns just its Number.
            ''' </summary>
            Public ReadOnly Property OutlineCode() As String
                Get
                    Dim ret As String = ""
                    If ParentChapter IsNot Nothing Then
                        ret = ParentChapter.OutlineCode
                    End If
                    Return IIf(ret = "", Number, ret + "." + Number)
                End Get
            End Property

            Public Doc As ARPSDoc

            ''' <summary>
            ''' Registers the chapter in its document; the SN is the count before adding plus one,
            ''' so chapters are numbered 1, 2, 3 in creation order.
            ''' </summary>
            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByVal data As Object, ByVal Doc As ARPSDoc)
                MyBase.New(initializer, data)
                Me.Doc = Doc
                Doc.Chapters.Add(Me)
                SN = Doc.ChaptersByNo.Count + 1
                Doc.ChaptersByNo.Add(SN, Me)
            End Sub

            ''' <summary>
            ''' Returns a lazy sequence, so the filter is evaluated again, against the current
            ''' settings, each time it is enumerated.
            ''' </summary>
            Public ReadOnly Property Tasks() As IEnumerable(Of Position)
                Get
                    Return _tl()
                End Get
            End Property

            ''' <summary>
            ''' Yields the positions that count as tasks. A position needs a positive volume (or
            ''' must be a storno under ConvertToLastPositionResources), must not be a virtual task,
            ''' must not be a storno under NotLoad, and must not be Linked under
            ''' ConvertToLastPositionResources.
            ''' </summary>
            Private Iterator Function _tl() As IEnumerable(Of Position)
                Dim _positionsExists As Boolean = False
                For Each p As Position In Me.Positions
                    ' Under ConvertToLastPositionResources a storno position qualifies even
                    ' without a positive volume; otherwise a zero or negative volume excludes it.
                    Dim cond As Boolean = (p.WorkVolume > 0) OrElse (p.Storn And (Me.Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources))
                    cond = cond AndAlso (Not p.UASTS_VirtualTask)
                    cond = cond AndAlso (Me.Doc.Settings.StornBehavior = SmetaLoadSettings.eStornBehavior.LoadAbs OrElse Not p.Storn)
                    cond = cond AndAlso ((Not (Me.Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources)) OrElse Not p.Linked)

                    If cond Then
                        _positionsExists = True
                        Yield p
                    End If
                Next
                ' If nothing passed the filter, the first position is yielded anyway, so a
                ' non-empty chapter never has an empty task list.
                If (Not _positionsExists) AndAlso (Me.Positions.Count > 0) Then
                    Yield Me.Positions.First()
                End If
            End Function

            'Расчеты итогов
            Public Totals As New Totals

            'Служебные переменные для предотвращения повторного расчета
            Private SummayCalculated As Boolean = False
            ''' <summary>
            ''' Cache for ToPosition; together with SummayCalculated it makes CalcSummary run its
            ''' work once per chapter.
            ''' </summary>
            Private ChapterAsPosition As Position = Nothing


        End Class

        ''' <summary>
        ''' Estimate position. Constructed from loader data with per-unit values, it keeps
        ''' volume-scaled working values in Base, which coefficients, limit costs and the Corrected*
        ''' properties all read and write. Position.Calculate fills in overheads, profit and the
        ''' "other" counters, after which Cost, Totals and the per-unit rates are meaningful.
        ''' </summary>
        Public Class Position
            Inherits ARPSScheme.Position

            ''' <summary>
            ''' Per-step flags that let Calculate and its steps run once even when a position is
            ''' reached both directly and as a linked position of another position.
            ''' </summary>
            Public CalcStatus As New CalculateStatus()
            Public Class CalculateStatus
                Public CoeffsApplyed As Boolean = False
                Public ProfitCalculated As Boolean = False
                Public Overheads1Calculated As Boolean = False
                Public Overheads2Calculated As Boolean = False
                Public OverheadsCalculated As Boolean = False
                Public LimitCostsApplyed As Boolean = False
                Public FavoritesCountersCalculated As Boolean = False
                ''' <summary>
                ''' Requires five of the seven flags; Overheads1Calculated and Overheads2Calculated
                ''' are not part of it.
                ''' </summary>
                Public ReadOnly Property Calculated() As Boolean
                    Get
                        If Not CoeffsApplyed Then Return False
                        If Not ProfitCalculated Then Return False
                        If Not OverheadsCalculated Then Return False
                        If Not LimitCostsApplyed Then Return False
                        If Not FavoritesCountersCalculated Then Return False
                        Return True
                    End Get
                End Property
            End Class

            ''' <summary>
            ''' Adds the assignment to this position and links it to the document-wide Resource with
            ''' the same code, creating that Resource from the assignment when the code is new.
            ''' </summary>
            Public Sub AddAssignment(ByVal ra As ResourceAssignment)
                Try
                    Resources.Add(ra)
                    ' Set before the Resource is touched, because Resource.AddAssignment reads
                    ' ra.Position.WorkVolume to record the unit range.
                    ra.Position = Me
                    Dim r As Resource
                    If Doc.Resources.ContainsKey(ra.Code) Then
                        r = Doc.Resources(ra.Code)
                    Else
                        r = New Resource(ra)
                        Doc.Resources.Add(r.Code, r)
                    End If
                    ' Exceptions in these steps are caught and discarded, so this method never
                    ' throws to the loader.
                    r.AddAssignment(ra)
                    ra.Resource = r
                Catch ex As Exception

                End Try
            End Sub

            Public Totals As New Totals
            ''' <summary>
            ''' Calculates linked positions first, because the overhead, profit and cost steps read
            ''' their results, and then runs the steps in dependency order. Coefficients change the
            ''' Base values that the overhead coefficients use, overheads 1 and 2 feed the combined
            ''' overheads, Base(Overheads) is written before profit, limit costs adjust the finished
            ''' figures, and the counters read the corrected totals last.
            ''' </summary>
            Public Sub Calculate()
                If Not CalcStatus.Calculated Then
                    'Calculate temp variables
                    'For overheads1, 2, over;
                    'profit;
                    'If total cost adjusted - add limit costs and correct total cost
                    For Each p As Position In LinkedPositions
                        ' Guarded by the linked position's own CalcStatus, so a position linked
                        ' from several places is calculated once.
                        p.Calculate()
                        If p.Storn Then
                            ' Reading Cost caches the linked position's cost; the accumulation
                            ' itself is not guarded by a flag and runs each time Calculate finds
                            ' this position incomplete.
                            StornedLinkedPositionsCost += p.Cost
                        Else
                            AddedLinkedPositionsCost += p.Cost
                        End If
                    Next

                    ApplyCoeffs()
                    CalcOverheads1()
                    CalcOverheads2()
                    CalcOverheads()
                    CalcProfit()
                    ApplyLimitCosts()
                    CalcFavoritesCounters()
                End If
            End Sub

            ''' <summary>
            ''' These caches treat 0 as "not yet computed", so a figure that is genuinely 0 is
            ''' recomputed on every read, and a figure read before Calculate keeps its
            ''' pre-calculation value.
            ''' </summary>
            Private _TotalCost As Double = 0
            Private _Overheads1 As Double = 0
            Private _Overheads2 As Double = 0
            Private _Overheads As Double = 0
            Private _Profit As Double = 0
            Private _Equipment As Double = 0
            Private _CorrectedCost As Double = 0
            Private _BaseCost As Double = 0
            Public StornedLinkedPositionsCost As Double = 0
            Public AddedLinkedPositionsCost As Double = 0
            Private _Cost As Double = 0

            ''' <summary>
            ''' Set by CalcFavoritesCounters or the Other* setters and exposed through the Other*
            ''' properties that Totals and CalcSummary add up.
            ''' </summary>
            Private oMaterialCost As Double = 0
            Private oMachineryCost As Double = 0
            Private oSalary As Double = 0
            Private oWork As Double = 0
            Private oMachinistSalary As Double = 0
            Private oMachinistWork As Double = 0
            Private oEquipment As Double = 0

            ''' <summary>
            ''' Only the OtherCost setter writes this value.
            ''' </summary>
            Private oCost As Double = 0

            'Коэффициенты пересчета
            Public ExpressionEvaluated As Boolean = False
            ''' <summary>
            ''' Position-level coefficients, the first level consulted for overheads and profit;
            ''' LoadEdited adds entries here for position numbers and ranges.
            ''' </summary>
            Public CorrCoeffs As New Coeffs
            Public LimitCosts As New List(Of LimitCost)
            Public Resources As New List(Of ResourceAssignment)
            Public LinkedPositions As New List(Of Position)


            ''' <summary>
            ''' Volume-scaled working values per CoeffApplyesTo target. Coefficients modify these
            ''' entries directly, and the Corrected* properties read and write them, so a change
            ''' made through either is seen by the other.
            ''' </summary>
            Public Base As New Dictionary(Of ARPSScheme.CoeffApplyesTo, Double)

            Public SN As Int32
            Public Chapter As Chapter
            Public Doc As ARPSDoc
            ''' <summary>
            ''' Starts as the loaded Measure; LoadEdited can replace it, and IsVolumeCorrect checks
            ''' it.
            ''' </summary>
            Public NewMeasure As String
            ''' <summary>
            ''' Starts at 1; it scales Volume and divides the per-unit rates, and LoadEdited can
            ''' replace it.
            ''' </summary>
            Public MeasureCoeff As Double
            ''' <summary>
            ''' Written by the expression built in LinkedPositionEvaluator.Init and read by
            ''' LinkedPositionEvaluator.Linked.
            ''' </summary>
            Public LinkedEvaluatorResult As Boolean = False

            ''' <summary>
            ''' Builds Base from the per-unit values multiplied by WorkVolume as loaded, then
            ''' registers the position with its chapter and, unless the loader is UASTS, in
            ''' PositionsByNo.
            ''' </summary>
            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByVal data As Object, ByVal Chapter As Chapter)
                MyBase.New(initializer, data)

                ' For example, BasicSalaryWCorr 10, MachinistSalaryWCorr 4 and WorkVolume 3 give
                ' BasicSalary 30, MachinistSalary 12 and Salary 42.
                Base.Add(ARPSScheme.CoeffApplyesTo.DirectCosts, DirectCostsWCorr * WorkVolume)
                Base.Add(ARPSScheme.CoeffApplyesTo.BasicSalary, BasicSalaryWCorr * WorkVolume)
                Base.Add(ARPSScheme.CoeffApplyesTo.MaterialCost, MaterialCostWCorr * WorkVolume)
                Base.Add(ARPSScheme.CoeffApplyesTo.MachMechExpl, MachMechExplCostWCorr * WorkVolume)
                Base.Add(ARPSScheme.CoeffApplyesTo.MachinistSalary, MachinistSalaryWCorr * WorkVolume)
                Base.Add(ARPSScheme.CoeffApplyesTo.BaseWork, WorkerWorkWCorr * WorkVolume)
                Base.Add(ARPSScheme.CoeffApplyesTo.MachinistWork, MachinistWorkWCorr * WorkVolume)
                Base.Add(ARPSScheme.CoeffApplyesTo.Equipment, EquipmentCostWCorr * WorkVolume)
                Base.Add(ARPSScheme.CoeffApplyesTo.Salary, (BasicSalaryWCorr + MachinistSalaryWCorr) * WorkVolume)

                ' Overheads1 and Overheads start at 0; CalcOverheads writes Base(Overheads) after
                ' computing it.
                Base.Add(ARPSScheme.CoeffApplyesTo.Overheads1, 0)
                Base.Add(ARPSScheme.CoeffApplyesTo.Overheads, 0)

                Me.Chapter = Chapter
                Chapter.Positions.Add(Me)
                Me.Doc = Chapter.Doc
                ' The SN is taken from the index count; a UASTS-loaded position is not added, so
                ' the next position created receives the same SN.
                SN = Me.Doc.PositionsByNo.Count + 1
                If Not (TypeOf initializer Is UASTS) Then
                    Me.Doc.PositionsByNo.Add(SN, Me)
                End If

                ' Measure settings start neutral, so Volume equals WorkVolume until LoadEdited
                ' changes them.
                NewMeasure = Measure
                MeasureCoeff = 1
            End Sub

            ''' <summary>
            ''' Applies the non-overhead coefficients to Base. First come this position's Additional
            ''' coefficients, then every document-level coefficient of the same types; chapter-level
            ''' coefficients are not used here. After that, each resource assignment's prices are
            ''' adjusted, and the salary base is rebuilt from the corrected salaries.
            ''' </summary>
            Public Sub ApplyCoeffs()
                If Not CalcStatus.CoeffsApplyed Then
                    For Each coeffList In CorrCoeffs
                        ' Overheads, Overheads2 and Profit are skipped because their own steps
                        ' handle them. Overheads1 is not among the skipped types, so its
                        ' coefficients also pass through here with ApplyToBase True.
                        If Not coeffList.Key = ARPSScheme.CoeffType.Overheads AndAlso Not coeffList.Key = ARPSScheme.CoeffType.Overheads2 AndAlso Not coeffList.Key = ARPSScheme.CoeffType.Profit Then
                            For Each coeff In coeffList.Value
                                If coeff.Additional Then
                                    coeff.ApplyToPosition(Me, True)
                                End If
                            Next
                        End If
                    Next

                    'Calc Coeffs
                    For Each coeffList In Doc.CorrCoeffs
                        ' At document level, Additional is not checked, so loaded and edited
                        ' coefficients both apply.
                        If Not coeffList.Key = ARPSScheme.CoeffType.Overheads AndAlso Not coeffList.Key = ARPSScheme.CoeffType.Overheads2 AndAlso Not coeffList.Key = ARPSScheme.CoeffType.Profit Then
                            For Each coeff In coeffList.Value
                                coeff.ApplyToPosition(Me, True)
                            Next
                        End If
                    Next
                    'Apply coeffs to resources
                    For Each r As ResourceAssignment In Me.Resources
                        Try
                            ' A failure on one assignment is ignored and the loop continues with
                            ' the next one.
                            r.ApplyCoeffs()
                        Catch ex As Exception

                        End Try
                    Next
                    CalcStatus.CoeffsApplyed = True
                    ' Base(Salary) is rebuilt from the corrected basic and machinist salary, so
                    ' the overhead and profit coefficients that follow use the corrected salary.
                    Base(ARPSScheme.CoeffApplyesTo.Salary) = CorrectedBasicSalary + CorrectedMachinistSalary

                End If
            End Sub

            ''' <summary>
            ''' Applies limit costs at position, chapter and document level in that order, then lets
            ''' every assignment apply the same three levels to its prices; each level with an Order
            ''' above ARPSDoc.CoeffOrder does nothing.
            ''' </summary>
            Private Sub ApplyLimitCosts()
                If Not CalcStatus.LimitCostsApplyed Then
                    For Each lc As LimitCost In LimitCosts
                        lc.ApplyToPosition(Me)
                    Next

                    'Apply chapter limit costs
                    For Each lc As LimitCost In Me.Chapter.LimitCosts
                        lc.ApplyToPosition(Me)
                    Next

                    'Apply doc limit costs
                    For Each lc As LimitCost In Doc.LimitCosts
                        lc.ApplyToPosition(Me)
                    Next
                    'Apply resources limit costs
                    For Each r As ResourceAssignment In Me.Resources
                        r.ApplyLimitCosts()
                    Next

                    CalcStatus.LimitCostsApplyed = True
                End If

            End Sub

            ''' <summary>
            ''' Splits the corrected totals into figures for favourite resources and everything else
            ''' ("other"). The cost of an assignment is always ResCntWMeasureCoeff times
            ''' NormPriceWCorr; the shared DocSettings flag chooses between subtracting favourites
            ''' from the corrected totals and summing non-favourites directly.
            ''' </summary>
            Public Sub CalcFavoritesCounters()
                If ARPSDoc.DocSettings.CalcPositionCostFromResources Then
                    Dim favMaterialCost As Double = 0
                    Dim favMachineryCost As Double = 0
                    Dim favSalaryCost As Double = 0
                    Dim favSalaryWork As Double = 0
                    Dim favMSalaryCost As Double = 0
                    Dim favMSalaryWork As Double = 0
                    Dim favEquipmentCost As Double = 0

                    ' For example, CorrectedMaterialCost 500 and favourite material assignments
                    ' costing 200 give OtherMaterialCost 300.
                    For Each ra As ResourceAssignment In Me.Resources
                        If ra.Resource.isFavoriteResource Then
                            Dim raCost As Double = ra.ResCntWMeasureCoeff * ra.NormPriceWCorr
                            Select Case ra.TypeId
                                Case ARPSScheme.Resource.ETypeId.Material
                                    favMaterialCost += raCost
                                Case ARPSScheme.Resource.ETypeId.Machinery
                                    favMachineryCost += raCost
                                Case ARPSScheme.Resource.ETypeId.Salary
                                    favSalaryCost += raCost
                                    favSalaryWork += ra.ResCntWMeasureCoeff
                                Case ARPSScheme.Resource.ETypeId.MachinistSalary
                                    favMSalaryCost += raCost
                                    favMSalaryWork += ra.ResCntWMeasureCoeff
                                Case ARPSScheme.Resource.ETypeId.Equipment
                                    favEquipmentCost += raCost
                            End Select
                        End If
                    Next
                    oMaterialCost = CorrectedMaterialCost - favMaterialCost
                    oMachineryCost = CorrectedMachineryCost - favMachineryCost
                    ' With additional resource types, machinist salary and work stay separate;
                    ' without them they are merged into oSalary and oWork, and oMachinistSalary
                    ' and oMachinistWork keep their previous values.
                    If Doc.Settings.UseAdditionalResourceTypes Then
                        oSalary = CorrectedBasicSalary - favSalaryCost
                        oWork = CorrectedBaseWork - favSalaryWork
                        oMachinistSalary = CorrectedMachinistSalary - favMSalaryCost
                        oMachinistWork = CorrectedMachinistWork - favMSalaryWork
                    Else
                        oSalary = CorrectedBasicSalary + CorrectedMachinistSalary - favSalaryCost - favMSalaryCost
                        oWork = CorrectedBaseWork + CorrectedMachinistWork - favSalaryWork - favMSalaryWork
                    End If
                    ' CorrectedEquipment falls back to EquipmentCostWCorr on first read.
                    oEquipment = CorrectedEquipment - favEquipmentCost

                    ' Task-derived assignments that are negative, or that are non-favourite under
                    ' ConvertToLastPositionResources, add CorrectedNormPrice times RatePerVolume
                    ' to the other material cost; a negative rate lowers it.
                    For Each ra As ResourceAssignment In Me.Resources
                        If ra.FromTask Then
                            If ra.RatePerVolume < 0 OrElse (Not ra.Resource.isFavoriteResource AndAlso Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources) Then
                                oMaterialCost += ra.CorrectedNormPrice * ra.RatePerVolume
                            End If
                        End If
                    Next
                Else
                    ' In this branch the counters restart at zero and only non-favourite resources
                    ' are summed, so the result does not depend on the corrected totals.
                    oMaterialCost = 0
                    oMachineryCost = 0
                    oSalary = 0
                    oWork = 0
                    oMachinistSalary = 0
                    oMachinistWork = 0
                    oEquipment = 0

                    For Each ra As ResourceAssignment In Me.Resources
                        ' An assignment that fails here, for example one without a Resource, is
                        ' skipped without stopping the loop.
                        Try
                            If Not ra.Resource.isFavoriteResource Then
                                Dim raCost As Double = ra.ResCntWMeasureCoeff * ra.NormPriceWCorr
                                Select Case ra.TypeId
                                    Case ARPSScheme.Resource.ETypeId.Material
                                        oMaterialCost += raCost
                                    Case ARPSScheme.Resource.ETypeId.Machinery
                                        oMachineryCost += raCost
                                    Case ARPSScheme.Resource.ETypeId.Salary
                                        oSalary += raCost
                                        oWork += ra.ResCntWMeasureCoeff
                                    Case ARPSScheme.Resource.ETypeId.MachinistSalary
                                        oMachinistSalary += raCost
                                        oMachinistWork += ra.ResCntWMeasureCoeff
                                    Case ARPSScheme.Resource.ETypeId.Equipment
                                        oEquipment += raCost
                                End Select
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                End If
                ' Set on both branches, which lets CalcStatus.Calculated become True.
                CalcStatus.FavoritesCountersCalculated = True
            End Sub

            ''' <summary>
            ''' Overheads 1 from the first level that has coefficients of this type (position, then
            ''' chapter, then document); that level's results are summed and lower levels are
            ''' ignored. Linked positions' overheads 1 are then added when they are storno, or
            ''' always under ConvertToLastPositionResources.
            ''' </summary>
            Private Sub CalcOverheads1()
                If Not CalcStatus.Overheads1Calculated Then
                    If Doc.Settings.CalcOverheads Then
                        Dim CoeffApplyed As Boolean = False
                        'Calc  overheads1
                        Dim Overheads1 As Double = 0
                        ' Coefficients are applied with ApplyToBase False and their returned
                        ' amounts summed; one whose Order exceeds CoeffOrder contributes 0 for
                        ' this type.
                        For Each coeff In CorrCoeffs(ARPSScheme.CoeffType.Overheads1)
                            Overheads1 += coeff.ApplyToPosition(Me, False)
                            CoeffApplyed = True
                        Next
                        If Not CoeffApplyed Then
                            For Each coeff In Chapter.CorrCoeffs(ARPSScheme.CoeffType.Overheads1)
                                Overheads1 += coeff.ApplyToPosition(Me, False)
                                CoeffApplyed = True
                            Next
                        End If
                        If Not CoeffApplyed Then
                            For Each coeff In Doc.CorrCoeffs(ARPSScheme.CoeffType.Overheads1)
                                Overheads1 += coeff.ApplyToPosition(Me, False)
                                CoeffApplyed = True
                            Next
                        End If

                        ' Linked positions were calculated earlier in Calculate, so their
                        ' CorrectedOverheads1 is already set.
                        For Each pos In LinkedPositions
                            If pos.Storn Or Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources Then
                                Overheads1 += pos.CorrectedOverheads1
                            End If
                        Next
                        _Overheads1 = Overheads1
                    Else
                        _Overheads1 = 0
                    End If
                    CalcStatus.Overheads1Calculated = True
                End If
            End Sub

            ''' <summary>
            ''' Same precedence and linked-position rule as CalcOverheads1, for overheads 2.
            ''' </summary>
            Private Sub CalcOverheads2()
                If Not CalcStatus.Overheads2Calculated Then
                    If Doc.Settings.CalcOverheads Then
                        Dim CoeffApplyed As Boolean = False
                        'Calc  overheads2
                        Dim Overheads2 As Double = 0
                        For Each coeff In CorrCoeffs(ARPSScheme.CoeffType.Overheads2)
                            Overheads2 += coeff.ApplyToPosition(Me, False)
                            CoeffApplyed = True
                        Next
                        If Not CoeffApplyed Then
                            For Each coeff In Chapter.CorrCoeffs(ARPSScheme.CoeffType.Overheads2)
                                Overheads2 += coeff.ApplyToPosition(Me, False)
                                CoeffApplyed = True
                            Next
                        End If
                        If Not CoeffApplyed Then
                            For Each coeff In Doc.CorrCoeffs(ARPSScheme.CoeffType.Overheads2)
                                Overheads2 += coeff.ApplyToPosition(Me, False)
                                CoeffApplyed = True
                            Next
                        End If

                        For Each pos In LinkedPositions
                            If pos.Storn Or Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources Then
                                Overheads2 += pos.CorrectedOverheads2
                            End If
                        Next
                        _Overheads2 = Overheads2
                    Else
                        _Overheads2 = 0
                    End If
                    CalcStatus.Overheads2Calculated = True
                End If
            End Sub

            ''' <summary>
            ''' Combined overheads use the same position, chapter and document precedence. If any
            ''' level supplied a combined coefficient, its total replaces overheads 1 and 2, which
            ''' are then zeroed. Otherwise the combined value is overheads 1 plus overheads 2, and
            ''' the linked-position sum gathered in this method is replaced.
            ''' </summary>
            Public Sub CalcOverheads()
                If Not CalcStatus.OverheadsCalculated Then
                    If Doc.Settings.CalcOverheads Then
                        Dim CoeffApplyed As Boolean = False
                        'Calc  overheads
                        Dim Overheads As Double = 0
                        For Each coeff In CorrCoeffs(ARPSScheme.CoeffType.Overheads)
                            Overheads += coeff.ApplyToPosition(Me, False)
                            CoeffApplyed = True
                        Next
                        If Not CoeffApplyed Then
                            For Each coeff In Chapter.CorrCoeffs(ARPSScheme.CoeffType.Overheads)
                                Overheads += coeff.ApplyToPosition(Me, False)
                                CoeffApplyed = True
                            Next
                        End If
                        If Not CoeffApplyed Then
                            For Each coeff In Doc.CorrCoeffs(ARPSScheme.CoeffType.Overheads)
                                Overheads += coeff.ApplyToPosition(Me, False)
                                CoeffApplyed = True
                            Next
                        End If

                        For Each pos In LinkedPositions
                            If pos.Storn Or Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources Then
                                Overheads += pos.CorrectedOverheads
                            End If
                        Next
                        _Overheads = Overheads
                        ' For example, a combined coefficient yielding 140 gives 140 with
                        ' overheads 1 and 2 at 0; with none, overheads 1 of 120 and overheads 2 of
                        ' 30 give 150.
                        If CoeffApplyed Then
                            _Overheads1 = 0
                            _Overheads2 = 0
                        Else
                            _Overheads = _Overheads1 + _Overheads2
                        End If
                    Else
                        ' With overhead calculation off, the loaded TotalOverheads is used;
                        ' overheads 1 and 2 were already set to 0.
                        _Overheads = TotalOverheads
                    End If
                    ' Written before CalcProfit, so profit coefficients aimed at Overheads see the
                    ' final value.
                    Base(ARPSScheme.CoeffApplyesTo.Overheads) = _Overheads
                    CalcStatus.OverheadsCalculated = True
                End If
            End Sub

            ''' <summary>
            ''' Profit uses the same position, chapter and document precedence and the same
            ''' linked-position rule as the overhead steps; with profit calculation off, the loaded
            ''' TotalProfit is used.
            ''' </summary>
            Private Sub CalcProfit()
                If Not CalcStatus.ProfitCalculated Then
                    If Doc.Settings.CalcProfit Then
                        Dim CoeffApplyed As Boolean = False
                        'Calc profit
                        Dim Profit As Double = 0
                        For Each coeff In CorrCoeffs(ARPSScheme.CoeffType.Profit)
                            Profit += coeff.ApplyToPosition(Me, False)
                            CoeffApplyed = True
                        Next
                        If Not CoeffApplyed Then
                            For Each coeff In Chapter.CorrCoeffs(ARPSScheme.CoeffType.Profit)
                                Profit += coeff.ApplyToPosition(Me, False)
                                CoeffApplyed = True
                            Next
                        End If
                        If Not CoeffApplyed Then
                            For Each coeff In Doc.CorrCoeffs(ARPSScheme.CoeffType.Profit)
                                Profit += coeff.ApplyToPosition(Me, False)
                                CoeffApplyed = True
                            Next
                        End If

                        For Each pos In LinkedPositions
                            If pos.Storn Or Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources Then
                                Profit += pos.CorrectedProfit
                            End If
                        Next
                        _Profit = Profit
                    Else
                        _Profit = TotalProfit
                    End If
                    CalcStatus.ProfitCalculated = True
                End If
            End Sub

            ''' <summary>
            ''' These Corrected* properties are views of Base entries, so limit costs and
            ''' coefficients that change them change the base that later coefficients read.
            ''' </summary>
            Public Property CorrectedMaterialCost() As Double
                Get
                    Return Base(ARPSScheme.CoeffApplyesTo.MaterialCost)
                End Get
                Set(ByVal value As Double)
                    Base(ARPSScheme.CoeffApplyesTo.MaterialCost) = value
                End Set
            End Property

            Public Property CorrectedMachineryCost() As Double
                Get
                    Return Base(ARPSScheme.CoeffApplyesTo.MachMechExpl)
                End Get
                Set(ByVal value As Double)
                    Base(ARPSScheme.CoeffApplyesTo.MachMechExpl) = value
                End Set
            End Property

            Public Property CorrectedBasicSalary() As Double
                Get
                    Return Base(ARPSScheme.CoeffApplyesTo.BasicSalary)
                End Get
                Set(ByVal value As Double)
                    Base(ARPSScheme.CoeffApplyesTo.BasicSalary) = value
                End Set
            End Property

            Public Property CorrectedMachinistSalary() As Double
                Get
                    Return Base(ARPSScheme.CoeffApplyesTo.MachinistSalary)
                End Get
                Set(ByVal value As Double)
                    Base(ARPSScheme.CoeffApplyesTo.MachinistSalary) = value
                End Set
            End Property

            Public Property CorrectedDirectCosts() As Double
                Get
                    Return Base(ARPSScheme.CoeffApplyesTo.DirectCosts)
                End Get
                Set(ByVal value As Double)
                    Base(ARPSScheme.CoeffApplyesTo.DirectCosts) = value
                End Set
            End Property

            Public Property CorrectedBaseWork() As Double
                Get
                    Return Base(ARPSScheme.CoeffApplyesTo.BaseWork)
                End Get
                Set(ByVal value As Double)
                    Base(ARPSScheme.CoeffApplyesTo.BaseWork) = value
                End Set
            End Property

            Public Property CorrectedMachinistWork() As Double
                Get
                    Return Base(ARPSScheme.CoeffApplyesTo.MachinistWork)
                End Get
                Set(ByVal value As Double)
                    Base(ARPSScheme.CoeffApplyesTo.MachinistWork) = value
                End Set
            End Property

            ''' <summary>
            ''' The first read copies the loaded TotalCost; a stored 0 counts as unset, so it is
            ''' copied again on the next read.
            ''' </summary>
            Public Property CorrectedTotalCost() As Double
                Get
                    If _TotalCost = 0 Then _TotalCost = TotalCost
                    Return _TotalCost
                End Get
                Set(ByVal value As Double)
                    _TotalCost = value
                End Set
            End Property

            Public Property CorrectedOverheads1() As Double
                Get
                    Return _Overheads1
                End Get
                Set(ByVal value As Double)
                    _Overheads1 = value
                End Set
            End Property

            Public Property CorrectedOverheads2() As Double
                Get
                    Return _Overheads2
                End Get
                Set(ByVal value As Double)
                    _Overheads2 = value
                End Set
            End Property

            Public Property CorrectedOverheads() As Double
                Get
                    Return _Overheads
                End Get
                Set(ByVal value As Double)
                    _Overheads = value
                End Set
            End Property

            Public Property CorrectedProfit() As Double
                Get
                    Return _Profit
                End Get
                Set(ByVal value As Double)
                    _Profit = value
                End Set
            End Property

            ''' <summary>
            ''' Not kept in Base; the first read copies EquipmentCostWCorr, and 0 again counts as
            ''' unset.
            ''' </summary>
            Public Property CorrectedEquipment() As Double
                Get
                    If _Equipment = 0 Then _Equipment = EquipmentCostWCorr
                    Return _Equipment
                End Get
                Set(ByVal value As Double)
                    _Equipment = value
                End Set
            End Property

            ''' <summary>
            ''' Scales the per-unit direct cost by Volume, which includes MeasureCoeff.
            ''' </summary>
            Public ReadOnly Property DirectCost() As Double
                Get
                    Return DirectCostsWCorr * Volume
                End Get
            End Property

            ''' <summary>
            ''' Sums corrected basic salary, machinery, material and UASTS_OBORUDOVANIE; if these
            ''' are all zero, it uses CorrectedDirectCosts in their place. UASTS_OPR and UASTS_KZ_SP
            ''' are then added. For example, zeros, direct costs 800 and UASTS_OPR 50 give 850. The
            ''' first non-zero result is cached, so it should be read only after Calculate.
            ''' </summary>
            Public ReadOnly Property CorrectedCost() As Double
                Get
                    If _CorrectedCost = 0 Then
                        _CorrectedCost += CorrectedBasicSalary
                        _CorrectedCost += CorrectedMachineryCost
                        _CorrectedCost += CorrectedMaterialCost
                        _CorrectedCost += UASTS_OBORUDOVANIE
                        ' Direct costs stand in only when the itemised parts are all zero, which
                        ' keeps them from being counted twice.
                        If (CorrectedBasicSalary + CorrectedMachineryCost + CorrectedMaterialCost + UASTS_OBORUDOVANIE = 0) Then _CorrectedCost += CorrectedDirectCosts
                        _CorrectedCost += UASTS_OPR + UASTS_KZ_SP
                    End If
                    Return _CorrectedCost
                End Get
            End Property

            ''' <summary>
            ''' With CalcTotalCost on, corrected cost plus overheads plus profit, for example 850 +
            ''' 120 + 80 = 1050; otherwise CorrectedTotalCost. The first non-zero result is cached.
            ''' </summary>
            Public ReadOnly Property BaseCost() As Double
                Get
                    If _BaseCost = 0 Then
                        If Doc.Settings.CalcTotalCost Then
                            Dim calcedBaseCost As Double = 0
                            'Calc base cost
                            calcedBaseCost += CorrectedCost
                            calcedBaseCost += CorrectedOverheads
                            calcedBaseCost += CorrectedProfit

                            _BaseCost = calcedBaseCost
                        Else
                            _BaseCost = CorrectedTotalCost
                        End If
                    End If
                    Return _BaseCost
                End Get
            End Property

            ''' <summary>
            ''' Sums the Cost of linked positions that are storno under NotLoad, or of every linked
            ''' position under ConvertToLastPositionResources; under LoadAbs without that behaviour
            ''' it returns 0.
            ''' </summary>
            Public ReadOnly Property LinkedPositionsCost()
                Get
                    Dim lpc As Double = 0
                    For Each pos As Position In LinkedPositions
                        If (pos.Storn And Not Doc.Settings.StornBehavior = SmetaLoadSettings.eStornBehavior.LoadAbs) OrElse Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources Then lpc += pos.Cost
                    Next
                    Return lpc
                End Get
            End Property
            ''' <summary>
            ''' Same selection of linked positions as LinkedPositionsCost, summing UASTS_OPR.
            ''' </summary>
            Public ReadOnly Property LinkedPositionsOPR()
                Get
                    Dim lpc As Double = 0
                    For Each pos As Position In LinkedPositions
                        If (pos.Storn And Not Doc.Settings.StornBehavior = SmetaLoadSettings.eStornBehavior.LoadAbs) OrElse Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources Then lpc += pos.UASTS_OPR
                    Next
                    Return lpc
                End Get
            End Property
            ''' <summary>
            ''' Same selection of linked positions as LinkedPositionsCost, summing UASTS_KZ_SP.
            ''' </summary>
            Public ReadOnly Property LinkedPositionsSPforKZ()
                Get
                    Dim lpc As Double = 0
                    For Each pos As Position In LinkedPositions
                        If (pos.Storn And Not Doc.Settings.StornBehavior = SmetaLoadSettings.eStornBehavior.LoadAbs) OrElse Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources Then lpc += pos.UASTS_KZ_SP
                    Next
                    Return lpc
                End Get
            End Property

            ''' <summary>
            ''' BaseCost plus the counted linked-position cost, for example 1050 + 200 = 1250;
            ''' cached once non-zero, and the setter overrides it.
            ''' </summary>
            Public Property Cost() As Double
                Get
                    If _Cost = 0 Then
                        Dim sumCost As Double = 0
                        sumCost += Me.BaseCost
                        sumCost += LinkedPositionsCost
                        _Cost = sumCost
                    End If
                    Return _Cost
                End Get
                Set(ByVal value As Double)
                    _Cost = value
                End Set
            End Property
            '=================================================================================

            Public Property OtherMaterialCost() As Double
                Get
                    Return oMaterialCost
                End Get
                Set(ByVal value As Double)
                    oMaterialCost = value
                    ' Setting any Other* value marks the favourite counters as done, so Calculate
                    ' can treat the position as complete without running CalcFavoritesCounters.
                    CalcStatus.FavoritesCountersCalculated = True
                End Set
            End Property

            Public Property OtherMachineryCost() As Double
                Get
                    Return oMachineryCost
                End Get
                Set(ByVal value As Double)
                    oMachineryCost = value
                    CalcStatus.FavoritesCountersCalculated = True
                End Set
            End Property

            Public Property OtherSalary() As Double
                Get
                    Return oSalary
                End Get
                Set(ByVal value As Double)
                    oSalary = value
                    CalcStatus.FavoritesCountersCalculated = True
                End Set
            End Property

            Public Property OtherWork() As Double
                Get
                    Return oWork
                End Get
                Set(ByVal value As Double)
                    oWork = value
                    CalcStatus.FavoritesCountersCalculated = True
                End Set
            End Property
            Public Property OtherMachinistSalary() As Double
                Get
                    Return oMachinistSalary
                End Get
                Set(ByVal value As Double)
                    oMachinistSalary = value
                    CalcStatus.FavoritesCountersCalculated = True
                End Set
            End Property

            Public Property OtherMachinistWork() As Double
                Get
                    Return oMachinistWork
                End Get
                Set(ByVal value As Double)
                    oMachinistWork = value
                    CalcStatus.FavoritesCountersCalculated = True
                End Set
            End Property

            Public Property OtherEquipment() As Double
                Get
                    Return oEquipment
                End Get
                Set(ByVal value As Double)
                    oEquipment = value
                    CalcStatus.FavoritesCountersCalculated = True
                End Set
            End Property

            Public Property OtherCost() As Double
                Get
                    Return oCost
                End Get
                Set(ByVal value As Double)
                    oCost = value
                    CalcStatus.FavoritesCountersCalculated = True
                End Set
            End Property

            ''' <summary>
            ''' Sums every assignment of the given type, favourite or not, using the same
            ''' per-assignment cost as CalcFavoritesCounters.
            ''' </summary>
            Private ReadOnly Property ResCost(ByVal ResType As Resource.ETypeId) As Double
                Get
                    Dim ret As Double = 0
                    For Each ra As ResourceAssignment In Resources
                        If ra.TypeId = ResType Then
                            ret += ra.ResCntWMeasureCoeff * ra.NormPriceWCorr
                        End If
                    Next
                    Return ret
                End Get
            End Property

            Public ReadOnly Property RMaterialCost() As Double
                Get
                    Return ResCost(Resource.ETypeId.Material)
                End Get
            End Property

            Public ReadOnly Property RMachineryCost() As Double
                Get
                    Return ResCost(Resource.ETypeId.Machinery)
                End Get
            End Property

            Public ReadOnly Property RSalary() As Double
                Get
                    Return ResCost(Resource.ETypeId.Salary)
                End Get
            End Property

            ''' <summary>
            ''' Cost per unit of volume, using the absolute volume so storno positions give a
            ''' positive rate; for example, Cost 1250, WorkVolume -5 and MeasureCoeff 1 give 250. A
            ''' zero volume gives 0.
            ''' </summary>
            Public ReadOnly Property Rascenka() As Double
                Get
                    If WorkVolume = 0 Then Return 0
                    Return Cost / (Math.Abs(WorkVolume) * MeasureCoeff)
                End Get
            End Property

            ''' <summary>
            ''' Same per-unit rule as Rascenka, applied to TotalCostNow.
            ''' </summary>
            Public ReadOnly Property RascenkaNow() As Double
                Get
                    If WorkVolume = 0 Then Return 0
                    Return TotalCostNow / (Math.Abs(WorkVolume) * MeasureCoeff)
                End Get
            End Property

            ''' <summary>
            ''' Worker work per unit of absolute volume under the current MeasureCoeff; 0 for zero
            ''' volume.
            ''' </summary>
            Public ReadOnly Property UnitWork() As Double
                Get
                    If WorkVolume = 0 Then Return 0
                    Return TotalWorkerWork / (Math.Abs(WorkVolume) * MeasureCoeff)
                End Get
            End Property

            ''' <summary>
            ''' Volume expressed in NewMeasure units.
            ''' </summary>
            Public ReadOnly Property Volume() As Double
                Get
                    Return WorkVolume * MeasureCoeff
                End Get
            End Property

            ''' <summary>
            ''' Checks the volume as a material quantity, passing WorkVolume as both the minimum and
            ''' the maximum; the checker's message is discarded.
            ''' </summary>
            Public ReadOnly Property IsVolumeCorrect() As Boolean
                Get
                    Dim msg As String = String.Empty
                    Return PPInterop.MeasureChecker.IsMeasureCorrect(Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial, WorkVolume, WorkVolume, MeasureCoeff, NewMeasure, msg)
                End Get
            End Property

            Private _SyncCode As String

            ''' <summary>
            ''' Falls back to the SN as text until a value is assigned; an empty string also counts
            ''' as unset.
            ''' </summary>
            Public Property SyncCode() As String
                Get
                    If String.IsNullOrEmpty(_SyncCode) Then
                        _SyncCode = SN.ToString()
                    End If
                    Return _SyncCode
                End Get
                Set(ByVal value As String)
                    _SyncCode = value
                End Set
            End Property

            ''' <summary>
            ''' A position is storno exactly when its loaded volume is negative.
            ''' </summary>
            Public ReadOnly Property Storn() As Boolean
                Get
                    Return WorkVolume < 0
                End Get
            End Property

            ''' <summary>
            ''' Decides whether the position counts as linked, meaning it is excluded from tasks
            ''' under ConvertToLastPositionResources and its costs are added to other positions. A
            ''' storno under NotLoad is always linked; otherwise, with linked calculation off, the
            ''' base isResource value decides.
            ''' </summary>
            Public ReadOnly Property Linked() As Boolean
                Get
                    If Storn And Doc.Settings.StornBehavior = SmetaLoadSettings.eStornBehavior.NotLoad Then Return True
                    If Not Doc.Settings.CalcLinkedPositions Then
                        Return isResource
                    Else
                        ' Virtual tasks are never linked once linked calculation is on.
                        If UASTS_VirtualTask Then Return False

                        Dim ret As Boolean = False
                        ' Only positions without equipment can be candidates: zero direct cost,
                        ' direct costs made up entirely of material, transport and return, or a
                        ' position with a task id whose direct cost is all machinery with no
                        ' machinist work.
                        If UASTS_OBORUDOVANIE = 0 Then
                            If DirectCost = 0 Then ret = True
                            If DirectCosts = MaterialCost + MaterialTransport + MaterialReturn Then ret = True
                            If Not UASTS_TASK_ID.Equals(Guid.Empty) AndAlso (DirectCost = CorrectedMachineryCost) AndAlso (CorrectedMachinistWork = 0) Then
                                ret = True
                            End If
                        End If
                        ' A candidate stays linked only if at least one of its loaded cost fields
                        ' is non-zero; for example, DirectCost 0 with MaterialCost 40 stays
                        ' linked.
                        If ret Then ret = (Not DirectCosts.Equals(0)) OrElse (Not UASTS_OBORUDOVANIE.Equals(0)) OrElse (Not MaterialCost.Equals(0)) OrElse (Not MaterialTransport.Equals(0)) OrElse (Not MaterialReturn.Equals(0))

                        ' Under ConvertToLastPositionResources a candidate must have an earlier
                        ' "real" position to attach to: a candidate placed before the first such
                        ' position in the chapter (by Number), or in a chapter without one, is not
                        ' linked.
                        If (Doc.Settings.ReversalPositionsBehavior = SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources) AndAlso ret Then
                            'Is last linked position?
                            Dim ordPosList = (From pos In Me.Chapter.Positions Where (pos.DirectCost <> 0 OrElse pos.UASTS_OBORUDOVANIE <= 0) AndAlso Not pos.DirectCosts = pos.MaterialCost + pos.MaterialTransport + pos.MaterialReturn AndAlso Not pos.UASTS_VirtualTask).OrderBy(Function(pos) pos.Number)
                            If ordPosList.Count = 0 OrElse ordPosList.First().Number > Me.Number Then ret = False
                        End If

                        Return ret
                    End If
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Evaluates a configured expression against a Position to decide whether it is linked.
        ''' Init must succeed before Evaluate or Linked is called.
        ''' </summary>
        Public Class LinkedPositionEvaluator
            Private evaluator As ExpressionEvaluator
            Public Sub New()
                evaluator = New ExpressionEvaluator()
            End Sub

            ''' <summary>
            ''' Rewrites each "[name]" from ARPSScheme.Position.FieldNames into "obj." plus the
            ''' SysFieldNames entry at the same index, then wraps the result as an assignment to
            ''' LinkedEvaluatorResult. It returns False without initialising when no expression is
            ''' set.
            ''' </summary>
            Public Function Init() As Boolean
                Dim se As String = SM.LinkedPositionExpression
                If String.IsNullOrEmpty(se) Then Return False

                For i = 0 To ARPSScheme.Position.FieldNames.Length - 1
                    se = se.Replace("[" + ARPSScheme.Position.FieldNames(i) + "]", "obj." + ARPSScheme.Position.SysFieldNames(i))
                Next
                se = "obj.LinkedEvaluatorResult=(" + se + ")"

                Return evaluator.Init("LinkedPositionExpressionEvaluator", se)
            End Function

            ''' <summary>
            ''' Runs the expression, which stores its outcome in pos.LinkedEvaluatorResult, and
            ''' marks the position as evaluated.
            ''' </summary>
            Public Sub Evaluate(ByVal pos As Position)
                evaluator.Evaluate(pos)
                pos.ExpressionEvaluated = True
            End Sub

            ''' <summary>
            ''' Same as Evaluate, but also returns the stored result.
            ''' </summary>
            Public Function Linked(ByVal pos As Position) As Boolean
                evaluator.Evaluate(pos)
                pos.ExpressionEvaluated = True
                Return pos.LinkedEvaluatorResult
            End Function
        End Class

        ''' <summary>
        ''' Correction coefficient. Additional marks coefficients made from edited rows, which the
        ''' position-level passes in ApplyCoeffs require; Order is compared with ARPSDoc.CoeffOrder
        ''' to switch it on or off.
        ''' </summary>
        Public Class Coeff
            Inherits ARPSScheme.Coeff
            Public Additional As Boolean = False
            Public Order As Integer = 1

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByVal data As Object)
                MyBase.New(initializer, data)
            End Sub

            Public Sub New()
                MyBase.New()
            End Sub

            ''' <summary>
            ''' Copies the row's type, target, operator and value; Name, Justification and Order are
            ''' taken only when present, so Order otherwise stays at 1.
            ''' </summary>
            Public Shared Function Create(ByVal dr As dsARPS.CoeffRow) As Coeff
                Dim ret As New Coeff()
                ret.Additional = True
                ret.CoeffType = dr.CoeffType
                ret.CoeffApplyesTo = dr.CoeffApplyesTo
                ret.CoeffOperator = dr.CoeffOperator
                ret.Value = dr.Value
                If Not dr.IsNameNull() Then ret.Name = dr.Name
                If Not dr.IsJustificationNull() Then ret.Justification = dr.Justification
                If Not dr.IsOrderNull() Then ret.Order = dr.Order
                Return ret
            End Function

            ''' <summary>
            ''' Applies the coefficient to the position's Base entry for its target when Order is
            ''' within CoeffOrder. Above that, an overheads 1 or 2 coefficient contributes 0 and any
            ''' other returns the base value unchanged; for example, with CoeffOrder 2, an Order 3
            ''' coefficient of Overheads1 adds 0.
            ''' </summary>
            Public Overloads Function ApplyToPosition(ByVal position As Position, ByVal ApplyToBase As Boolean) As Double
                If (Order > position.Doc.CoeffOrder) Then
                    Select Case Me.CoeffType
                        Case ARPSScheme.CoeffType.Overheads1, ARPSScheme.CoeffType.Overheads2
                            Return 0
                        Case Else
                            Return position.Base(Me.CoeffApplyesTo)
                    End Select
                Else
                    Return Me.Apply(position.Base(Me.CoeffApplyesTo), ApplyToBase)
                End If
            End Function

            ''' <summary>
            ''' Adjusts an assignment's three corrected prices only when the coefficient's target
            ''' matches the assignment type: BasicSalary with Salary, MachMechExpl with Machinery,
            ''' and MaterialCost with Material.
            ''' </summary>
            Public Overloads Function ApplyToAssignment(ByVal assn As ResourceAssignment, ByVal ApplyToBase As Boolean) As Double
                If Order <= assn.Position.Doc.CoeffOrder Then
                    If (CoeffApplyesTo = ARPSScheme.CoeffApplyesTo.BasicSalary And assn.TypeId = Resource.ETypeId.Salary) Or (CoeffApplyesTo = ARPSScheme.CoeffApplyesTo.MachMechExpl And assn.TypeId = Resource.ETypeId.Machinery) Or (CoeffApplyesTo = ARPSScheme.CoeffApplyesTo.MaterialCost And assn.TypeId = Resource.ETypeId.Material) Then
                        With assn
                            Apply(.CorrectedNormPrice, ApplyToBase)
                            Apply(.CorrectedFactPrice, ApplyToBase)
                            Apply(.CorrectedRegionalPrice, ApplyToBase)
                        End With
                    End If
                End If
            End Function
        End Class

        ''' <summary>
        ''' Pre-creates an empty list for each of the eight coefficient types, so code can index a
        ''' Coeffs by any of them without checking for the key.
        ''' </summary>
        Public Class Coeffs
            Inherits Dictionary(Of ARPSScheme.CoeffType, List(Of Coeff))
            Public Sub New()
                MyBase.New()
                Me.Add(ARPSScheme.CoeffType.Inflation, New List(Of Coeff))
                Me.Add(ARPSScheme.CoeffType.Winter, New List(Of Coeff))
                Me.Add(ARPSScheme.CoeffType.Overheads, New List(Of Coeff))
                Me.Add(ARPSScheme.CoeffType.Profit, New List(Of Coeff))
                Me.Add(ARPSScheme.CoeffType.WorkConditions, New List(Of Coeff))
                Me.Add(ARPSScheme.CoeffType.Other, New List(Of Coeff))
                Me.Add(ARPSScheme.CoeffType.Overheads1, New List(Of Coeff))
                Me.Add(ARPSScheme.CoeffType.Overheads2, New List(Of Coeff))
            End Sub
        End Class

        ''' <summary>
        ''' Limit cost with an Order that, like Coeff.Order, must be within ARPSDoc.CoeffOrder for
        ''' it to take effect.
        ''' </summary>
        Public Class LimitCost
            Inherits ARPSScheme.LimitCost
            Public Order As Integer = 1
            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByVal data As Object)
                MyBase.New(initializer, data)
            End Sub

            Public Sub New()
                MyBase.New()
            End Sub

            ''' <summary>
            ''' Name and Coeff are always copied; Cost, TotalCost and Order only when present, so
            ''' Order otherwise stays at 1.
            ''' </summary>
            Public Shared Function Create(ByVal dr As dsARPS.LimitCostRow) As LimitCost
                Dim ret As New LimitCost()
                ret.Name = dr.Name
                ret.Coeff = dr.Coeff
                If Not dr.IsCostNull Then ret.Cost = dr.Cost
                If Not dr.IsTotalCostNull Then ret.TotalCost = dr.TotalCost

                If Not dr.IsOrderNull() Then ret.Order = dr.Order

                Return ret
            End Function

            ''' <summary>
            ''' Applies to all three corrected prices of the assignment, whatever its resource type.
            ''' </summary>
            Public Sub ApplyToAssignment(ByVal assn As ResourceAssignment)
                If Order <= assn.Position.Doc.CoeffOrder Then
                    With assn
                        Apply(.CorrectedNormPrice)
                        Apply(.CorrectedFactPrice)
                        Apply(.CorrectedRegionalPrice)
                    End With
                End If
            End Sub

            ''' <summary>
            ''' Applies to seven corrected position values; the two work values and equipment are
            ''' left unchanged.
            ''' </summary>
            Public Overloads Sub ApplyToPosition(ByVal position As Position)
                If Order <= position.Doc.CoeffOrder Then
                    With position
                        Apply(.CorrectedDirectCosts)
                        Apply(.CorrectedBasicSalary)
                        Apply(.CorrectedMachinistSalary)
                        Apply(.CorrectedMachineryCost)
                        Apply(.CorrectedMaterialCost)
                        Apply(.CorrectedProfit)
                        Apply(.CorrectedOverheads)
                    End With
                End If
            End Sub


        End Class

        ''' <summary>
        ''' Use of a resource by one position, inheriting the resource data and adding corrected
        ''' prices and counts. The loader constructor registers it with its position straight away.
        ''' </summary>
        Public Class ResourceAssignment
            Inherits ARPSScheme.Resource

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByVal data As Object, ByVal Position As Position)
                MyBase.New(initializer, data)
                Position.AddAssignment(Me)
            End Sub

            ''' <summary>
            ''' An assignment made from a position that stands for a resource, for workVolume of
            ''' work; the caller adds it to the position it belongs to.
            ''' </summary>
            Public Sub New(ByVal position As ARPSScheme.Position, Optional ByVal workVolume As Double = 1)
                MyBase.New(position, workVolume)
            End Sub

            ''' <summary>
            ''' Double.MinValue marks "not yet set": the first read copies the loaded price, and
            ''' later writes by coefficients and limit costs persist. Unlike the zero-based caches
            ''' in Position, a real price of 0 stays cached.
            ''' </summary>
            Private corrNormPrice As Double = Double.MinValue
            Private corrFactPrice As Double = Double.MinValue
            Private corrRegionalPrice As Double = Double.MinValue

            Public Position As Position
            Public Resource As Resource

            ''' <summary>
            ''' Mirrors Position.ApplyCoeffs at price level: the position's Additional coefficients,
            ''' then every document-level coefficient. Only Overheads and Profit types are skipped
            ''' here, and an assignment without a position is left unchanged.
            ''' </summary>
            Public Sub ApplyCoeffs()
                If Me.Position IsNot Nothing Then
                    For Each coeffList In Me.Position.CorrCoeffs
                        If Not coeffList.Key = ARPSScheme.CoeffType.Overheads AndAlso Not coeffList.Key = ARPSScheme.CoeffType.Profit Then
                            For Each coeff In coeffList.Value
                                If coeff.Additional Then
                                    coeff.ApplyToAssignment(Me, True)
                                End If
                            Next
                        End If
                    Next

                    'Calc Coeffs
                    For Each coeffList In Me.Position.Doc.CorrCoeffs
                        If Not coeffList.Key = ARPSScheme.CoeffType.Overheads AndAlso Not coeffList.Key = ARPSScheme.CoeffType.Profit Then
                            For Each coeff In coeffList.Value
                                coeff.ApplyToAssignment(Me, True)
                            Next
                        End If
                    Next
                End If
            End Sub

            ''' <summary>
            ''' Applies limit costs of the position, its chapter and the document, in that order; an
            ''' assignment without a position is left unchanged.
            ''' </summary>
            Public Sub ApplyLimitCosts()
                If Me.Position IsNot Nothing Then
                    'Calc limit costs
                    For Each lc As LimitCost In Me.Position.LimitCosts
                        lc.ApplyToAssignment(Me)
                    Next
                    'Apply chapter limit costs
                    For Each lc As LimitCost In Me.Position.Chapter.LimitCosts
                        lc.ApplyToAssignment(Me)
                    Next
                    'Apply doc limit costs
                    For Each lc As LimitCost In Me.Position.Doc.LimitCosts
                        lc.ApplyToAssignment(Me)
                    Next
                End If
            End Sub

            Public Property CorrectedNormPrice() As Double
                Get
                    If corrNormPrice = Double.MinValue Then corrNormPrice = NormPrice
                    Return corrNormPrice
                End Get
                Set(ByVal value As Double)
                    corrNormPrice = value
                End Set
            End Property

            Public Property CorrectedFactPrice() As Double
                Get
                    If corrFactPrice = Double.MinValue Then corrFactPrice = FactPrice
                    Return corrFactPrice
                End Get
                Set(ByVal value As Double)
                    corrFactPrice = value
                End Set
            End Property

            Public Property CorrectedRegionalPrice() As Double
                Get
                    If corrRegionalPrice = Double.MinValue Then corrRegionalPrice = RegionalPrice
                    Return corrRegionalPrice
                End Get
                Set(ByVal value As Double)
                    corrRegionalPrice = value
                End Set
            End Property

            ''' <summary>
            ''' Task-derived assignments count their rate once; others multiply it by the position's
            ''' WorkVolume, for example rate 2.5 and volume 4 give 10.
            ''' </summary>
            Public ReadOnly Property ResCnt() As Double
                Get
                    Return (IIf(FromTask, 1, Position.WorkVolume) * RatePerVolume)
                End Get
            End Property

            ''' <summary>
            ''' Count in the resource's new measure. Multiplied by NormPriceWCorr, MeasureCoeff
            ''' cancels: count 10, coefficient 1000 and price 100 give 10000 × 0.1 = 1000, the same
            ''' as 10 × 100.
            ''' </summary>
            Public ReadOnly Property ResCntWMeasureCoeff() As Double
                Get
                    Return ResCntWCorr * Resource.MeasureCoeff
                End Get
            End Property

            ''' <summary>
            ''' Same rule as ResCnt on first read; CalcSummary overwrites it to hold merged counts.
            ''' </summary>
            Private _ResCntWCorr As Double = Double.MinValue
            Public Property ResCntWCorr() As Double
                Get
                    If _ResCntWCorr = Double.MinValue Then
                        _ResCntWCorr = (IIf(FromTask, 1, Position.WorkVolume) * RatePerVolume)
                    End If
                    Return _ResCntWCorr
                End Get
                Set(ByVal value As Double)
                    _ResCntWCorr = value
                End Set
            End Property

            ''' <summary>
            ''' Price per unit of the resource's new measure, using the shared Resource's
            ''' MeasureCoeff.
            ''' </summary>
            Public ReadOnly Property NormPriceWCorr() As Double
                Get
                    Return CorrectedNormPrice / Resource.MeasureCoeff
                End Get
            End Property

            ''' <summary>
            ''' Joins the position code and the resource code with an underscore.
            ''' </summary>
            Public ReadOnly Property NormCode() As String
                Get
                    Return Position.Code & "_" & Code
                End Get
            End Property

        End Class

        ''' <summary>
        ''' One resource per code in the document, shared by all of its assignments; it tracks the
        ''' unit range and total cost across them for storno marking and measure checks.
        ''' </summary>
        Public Class Resource
            Inherits ARPSScheme.Resource
            Public Assignments As New List(Of ResourceAssignment)

            Public Sub AddAssignment(ByVal ra As ResourceAssignment)
                Assignments.Add(ra)
                ' Units here always use RatePerVolume times WorkVolume, even for task-derived
                ' assignments.
                Dim cnt As Double = ra.RatePerVolume * ra.Position.WorkVolume
                If cnt < _minUnits Then _minUnits = cnt
                If cnt > _maxUnits Then _maxUnits = cnt
            End Sub

            ''' <summary>
            ''' With no assignments, MinUnits stays Double.MaxValue and MaxUnits stays
            ''' Double.MinValue.
            ''' </summary>
            Private _minUnits As Double = Double.MaxValue
            Private _maxUnits As Double = Double.MinValue

            Public ReadOnly Property MinUnits()
                Get
                    Return _minUnits
                End Get
            End Property

            Public ReadOnly Property MaxUnits()
                Get
                    Return _maxUnits
                End Get
            End Property

            Private _sumCost As Double = 0
            ''' <summary>
            ''' Sums ResCnt times NormPriceWCorr over all assignments on first read; 0 counts as
            ''' unset. In Prepare it is first read before Calculate, so the cached value reflects
            ''' prices before coefficients.
            ''' </summary>
            Public ReadOnly Property SumCost() As Double
                Get
                    If _sumCost = 0 Then
                        For Each ra As ResourceAssignment In Assignments
                            _sumCost += ra.ResCnt * ra.NormPriceWCorr
                        Next
                    End If
                    Return _sumCost
                End Get
            End Property


            Public NewMeasure As String
            Public MeasureCoeff As Double

            ''' <summary>
            ''' Decides whether IsMeasureCorrect checks the resource and how CalcFavoritesCounters
            ''' counts its cost.
            ''' </summary>
            Public isFavoriteResource As Boolean = False
            ''' <summary>
            ''' Set by ARPSDoc.MarkStornedResources for negative resources and their matched
            ''' partners.
            ''' </summary>
            Public Storno As Boolean = False

            ''' <summary>
            ''' Favourite resources are checked over their whole unit range with the current
            ''' MeasureCoeff and NewMeasure, and ErrorMessage receives the checker's text; any other
            ''' resource passes.
            ''' </summary>
            Public Function IsMeasureCorrect(ByRef ErrorMessage As String) As Boolean
                Dim ret As Boolean
                If isFavoriteResource Then
                    ret = PPInterop.MeasureChecker.IsMeasureCorrect(Me.MSPResType, MinUnits, MaxUnits, MeasureCoeff, NewMeasure, ErrorMessage)
                Else
                    'Пересчет справочных ресурсов не поддерживается
                    ret = True
                End If
                Return ret
            End Function

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByVal data As Object)
                MyBase.New(initializer, data)
                NewMeasure = Measure
                MeasureCoeff = 1
            End Sub

            ''' <summary>
            ''' Builds a shared Resource from an assignment's resource data, with neutral measure
            ''' settings like the loader constructor.
            ''' </summary>
            Public Sub New(ByVal r As ARPSScheme.Resource)
                MyBase.New(r)
                NewMeasure = Measure
                MeasureCoeff = 1
            End Sub
        End Class

        ''' <summary>
        ''' Names the three levels that hold coefficient and limit-cost lists: ARPSDoc, Chapter and
        ''' Position.
        ''' </summary>
        Public Enum CoeffScope
            Document = 0
            Chapter = 1
            Position = 2
        End Enum
    End Class
End Namespace
