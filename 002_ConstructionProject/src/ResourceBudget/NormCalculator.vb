' Computes resource volumes for a complex resource by turning its norms into a tree of TreeNode
' values and following nested norms recursively. Calculate is the entry point. When teams are
' assigned, it collects each team's norms, sums team productivity, splits each team's work across
' its members and cost items, and then computes the norms no team covers. Without teams it goes
' straight to expandNorm. expandNorm and calcByNormsWithoutTeam call each other, and each branch
' carries its own code stack for loop detection. _newAssignments, _newAssnValues and the
' infiniteLoop flag are instance state that is only added to or set, so results from repeated
' calls on one instance build up.
Imports ConstructionProject.ResourceBudget.ComplexResource.NormMap
Imports ConstructionProject.GlobalLogger

Namespace ResourceBudget


Public Class NormCalculator

    ''' <summary>
    ''' One node of the result tree. Value is either a LocalNormWriter or a ResourceTeam, Work is
    ''' the volume computed for that node, and Children holds its expansion.
    ''' </summary>
    Public Class TreeNode
        Public Children As New List(Of TreeNode)
        Public Work As Decimal = 0
        Public Value As Object


        Public Sub New(n As LocalNormWriter)
            Value = n
        End Sub
        Public Sub New(t As ResourceTeam)
            Value = t
        End Sub


        ''' <summary>
        ''' Renders the subtree with one line per node, each ending in CR LF, indented one space per
        ''' depth level. If Value.ToString throws, for example because Value is Nothing, the text
        ''' "Nothing" is kept. This overloads ToString through the optional parameter rather than
        ''' overriding it.
        ''' </summary>
        Public Function ToString(Optional lvl As Integer = 0) As String
            Dim resStr = "Nothing"
            Try
                resStr = Value.ToString
            Catch ex As Exception

            End Try
            
            Dim res = $"{New String(" "c, lvl)} node: {resStr}{Chr(13) & Chr(10)}"
            For Each inode In Children
                res = res & inode.ToString(lvl + 1)
            Next
            Return res
        End Function

    End Class


    ''' <summary>
    ''' normStore supplies complex resources, teams and lookups. sourceAssns holds the existing
    ''' local norms, which override defaults and provide actual work.
    ''' </summary>
    Private normStore As NormPool
    Private sourceAssns As LocalNormReaders
    Private logger As CalcLogger
    Private taskId As Integer
    ''' <summary>
    ''' Replaced with the caller's list on every Calculate call.
    ''' </summary>
    Private teamAssns As New List(Of TeamAssignment)

    ''' <summary>
    ''' Local norms that should become assignments. getLocalNorms, collectTeamNorms and the team
    ''' cost-item loop all append here and never clear the list.
    ''' </summary>
    Private _newAssignments As New List(Of LocalNormWriter)
    Private _newAssnValues As New AssignmentValues

    Public ReadOnly Property NewAssignments As List(Of LocalNormWriter)
        Get
            Return _newAssignments
        End Get
    End Property

    Public ReadOnly Property NewAssnValues As AssignmentValues
        Get
            Return _newAssnValues
        End Get
    End Property

    ''' <summary>
    ''' Once set, every later expandNorm call on this instance returns an empty list, so later
    ''' Calculate calls also stop expanding.
    ''' </summary>
    Private infiniteLoop As Boolean = False
    ''' <summary>
    ''' When True, team volume comes from ActualWork, and norms whose existing assignment is in fact
    ''' mode take their actual work instead of a computed volume.
    ''' </summary>
    Public CalculateActual As Boolean = False


    Public Sub New(ByVal pNormPool As NormPool, ByRef pSourceAssns As LocalNormReaders, ByRef pLogger As CalcLogger, pTaskId As Integer)
        normStore = pNormPool
        sourceAssns = pSourceAssns
        logger = pLogger
        taskId = pTaskId
    End Sub


    Private Sub toLog(msg As String, Optional msgType As Messages.LogLevel = Messages.LogLevel.Info)
        logger.Log(msg, taskId, msgType, 1, Nothing)
    End Sub


    ''' <summary>
    ''' Validates and normalizes a norm before adding it. Only the first existing norm with the same
    ''' resource code is compared. After that, productivity wins over rate, work resources default
    ''' to utilization 1, and productivity is cleared on materials.
    ''' </summary>
    Private Shared Sub addTmpNorm(ByRef norms As LocalNormWriters, ByRef n As LocalNormWriter, ByRef logger As CalcLogger)
        Dim sames As List(Of LocalNormWriter) = norms.ItemsByResCode(n.ResCode)
        If sames.Count > 0 Then
            Dim same = sames(0)
            ' And binds tighter than Or here. The new norm is dropped only when the two norms mix
            ' modes, one giving productivity and the other a rate.
            If same.Productivity > 0 And n.Rate > 0 Or same.Rate > 0 And n.Productivity > 0 Then
                logger.Log($"У нормативов с совпадающими кодами должна быть задана только производительность, или только расход на объем. Один из нормативов с кодом {n.ResCode} проигнорирован", -2, Messages.LogLevel.Warning, 0, Nothing)
                Exit Sub
            End If
        End If
        ' For example, Productivity 2 with Rate 5 becomes Productivity 2 with Rate 0, so the
        ' volume is later derived from productivity.
        If n.Productivity > 0 And n.Rate > 0 Then
            n.Rate = 0
        End If
        If n.Resource.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork Then
            If n.Utilization = 0 Then
                n.Utilization = 1
            End If
        End If
        If n.Resource.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial And n.Productivity > 0 Then
            n.Productivity = 0
            logger.Log($"Производительность может быть задана только у трудовых ресурсов. Производительность в нормативе {n.ResCode} проигнорирована", -2, Messages.LogLevel.Warning, 0, Nothing)
        End If
        If n.Resource Is Nothing Then
            Throw New Exception("Попытка добавить в локальные нормативы пустой ресурс")
        End If
        norms.Add(n)
    End Sub


    ''' <summary>
    ''' Builds local norms for each source norm of cr whose Role differs from cr.Code, which skips
    ''' self-references. The local code is "Code_Role", so code A1 with role B2 gives "A1_B2". An
    ''' existing norm with that code and the expected resource name overrides the base. Other
    ''' existing norms with that code are added as extra norms.
    ''' </summary>
    Private Function getLocalNorms(cr As ComplexResource, Optional checkValidity As Boolean = False) As LocalNormWriters
        Dim res As New LocalNormWriters

        For Each srcNorm In cr.Norms
            Dim localCode = $"{cr.Code}_{srcNorm.Role}"
            If srcNorm.Role <> cr.Code Then
                toLog($"Ищем локальные нормативы {localCode}")
                Dim baseNorm = LocalNormWriter.CreateFrom(normStore, srcNorm, localCode)
                Dim localNorms = sourceAssns.ItemsByNormCode(localCode)
                Dim hasActualAssn = False
                For Each existNorm In localNorms
                    If existNorm.Resource.Name = srcNorm.ResName Then
                        toLog("Найден основной локальный норматив")
                        baseNorm.Copy(existNorm)
                        hasActualAssn = True
                    Else
                        toLog("Найден дополнительный локальный норматив")
                        Dim additionalNorm As LocalNormWriter = LocalNormWriter.CreateFrom(normStore, srcNorm, localCode)
                        additionalNorm.Copy(existNorm)
                        If checkValidity Then
                            addTmpNorm(res, additionalNorm, logger)
                        Else
                            res.Add(additionalNorm)
                        End If
                    End If
                Next
                ' With no matching existing norm, a separate copy of the base is queued as a new
                ' assignment. Later in-place changes to baseNorm, such as quantity scaling, do not
                ' touch that queued instance.
                If Not hasActualAssn Then
                    Dim newAssn = New LocalNormWriter
                    newAssn.Copy(baseNorm)
                    _newAssignments.Add(newAssn)
                End If
                If checkValidity Then
                    addTmpNorm(res, baseNorm, logger)
                Else
                    res.Add(baseNorm)
                End If
            End If
        Next

        Return res
    End Function


    ''' <summary>
    ''' For each team member, copies the first norm whose resource name matches. Members whose
    ''' CodeOfCR is not a norm code of cr are skipped. Without a match, a norm is built from cr's
    ''' norm for that code, using the member's resource from the pool. The member's Quantity and
    ''' Utilization overwrite the norm's values, and the same instance goes into all three lists.
    ''' </summary>
    Private Sub collectTeamNorms(team As ResourceTeam, cr As ComplexResource, norms As LocalNormWriters, ByRef normsInTeams As List(Of LocalNormWriter), ByRef normsInTeam As LocalNormWriters)
        For Each m In team.Members
            Dim tmpNorm As LocalNormWriter = Nothing
            For Each n In norms
                If n.Resource.Name = m.ResName Then
                    tmpNorm = New LocalNormWriter
                    tmpNorm.Copy(n)
                    Exit For
                End If
            Next
            If cr.ContainsCode(m.CodeOfCR) Then
                If tmpNorm Is Nothing Then
                    Dim localcode = $"{cr.Code}_{m.CodeOfCR}"
                    tmpNorm = LocalNormWriter.CreateFrom(normStore, cr.NormByCode(m.CodeOfCR), localcode)
                    tmpNorm.Resource = normStore.GetCRByName(m.ResName).Resource
                End If
                tmpNorm.Quantity = m.Quantity
                tmpNorm.Utilization = m.Utilization
                normsInTeams.Add(tmpNorm)
                normsInTeam.Add(tmpNorm)
                _newAssignments.Add(tmpNorm)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Team names must be unique among the assignments, because a repeated name makes
    ''' Dictionary.Add throw. Assignments whose name is not a pool team are ignored.
    ''' </summary>
    Private Sub collectNormsFromAssignedTeams(cr As ComplexResource, ByRef normsByTeam As Dictionary(Of String, LocalNormWriters), ByRef norms As LocalNormWriters)
        For Each a In teamAssns
            If normStore.ContainsTeamName(a.Name) Then
                Dim t = normStore.GetTeamByName(a.Name)
                normsByTeam.Add(t.Name, New LocalNormWriters)
            End If
        Next

        ' The ByRef parameter is replaced with a fresh unvalidated set, so whatever the caller
        ' passed in is discarded.
        norms = getLocalNorms(cr)

        Dim normsInTeams As New List(Of LocalNormWriter)

        For Each kv In normsByTeam
            Dim t = normStore.GetTeamByName(kv.Key)
            collectTeamNorms(t, cr, norms, normsInTeams, kv.Value)
        Next

        ' Removes every root norm already served by a team, matched on both resource name and norm
        ' code. What remains is the set that Calculate later computes without teams.
        For Each nit In normsInTeams
            Dim rootNorm = norms.ItemByResName(nit.Resource.Name)
            If rootNorm IsNot Nothing AndAlso rootNorm.NormCode = nit.NormCode Then
                norms.Remove(rootNorm)
            End If
        Next

        ' Any producing norm left over has no team whose productivity could drive it, so it is
        ' reported as an error.
        For Each rn In norms
            If rn.Productivity > 0 Then
                toLog($"Производящий норматив {rn.NormCode} не состоит в назначенных на ресурс командах", Messages.LogLevel.Err)
            End If
        Next

    End Sub


    ''' <summary>
    ''' Walks the stack from top to bottom, building "code-" strings. The segment up to the first
    ''' occurrence of code becomes the signature, and a later occurrence preceded by the same
    ''' segment means the cycle has repeated. For example, stack [X,A,B,A,B] with code A builds
    ''' signature "A-B-" at index 3 and matches it again at index 1, returning True. Stack [A,B]
    ''' returns False, so one lap of a cycle is allowed before stopping.
    ''' </summary>
    Private Function detectInfiniteLoop(code As String, ByRef codeStack As List(Of String)) As Boolean
        Dim strStack = ""
        Dim stackSignature As String = Nothing
        For j = codeStack.Count - 1 To 0 Step -1
            Dim stackCode = codeStack(j)
            strStack = stackCode & "-" & strStack
            If stackSignature Is Nothing Then
                If stackCode = code Then
                    stackSignature = strStack
                    strStack = ""
                End If
            Else
                If stackCode = code And stackSignature = strStack Then
                    toLog($"Обнаружен бесконечный цикл зависимостей ресурсов:{Chr(13)}{Chr(10)}{stackSignature}{Chr(13)}{Chr(10)}Корректное выполнение расчета невозможно.", Messages.LogLevel.Err)
                    Return True
                End If
            End If
        Next
        Return False
    End Function


    ''' <summary>
    ''' Sums productivity × quantity × utilization over the members. Productivity comes from the
    ''' member's local norm, or else from cr's positive norm for the member's code, or else 0. For
    ''' example, members (10, 2, 0.5) and (5, 1, 1) give 10 + 5 = 15.
    ''' </summary>
    Private Shared Function getTeamProductivity(team As ResourceTeam, cr As ComplexResource, localNorms As LocalNormWriters) As Decimal
        Dim res As Decimal = 0
        For Each m In team.Members
            Dim locNorm = localNorms.ItemByResName(m.ResName)
            Dim prod As Decimal = 0
            If locNorm IsNot Nothing Then
                prod = locNorm.Productivity
            Else
                If cr.ContainsCode(m.CodeOfCR) AndAlso cr.NormByCode(m.CodeOfCR).Productivity > 0 Then
                    prod = cr.NormByCode(m.CodeOfCR).Productivity
                End If
            End If
            res = res + CDec(prod * m.Quantity * m.Utilization)
        Next
        Return res
    End Function


    ''' <summary>
    ''' The first pass scales each norm's Quantity in place by the parent quantity. Work resources
    ''' use at least 1 and inherit the parent's utilization when their own is 0. Non-work norms
    ''' under a parent quantity of 0 end up with Quantity 0.
    ''' </summary>
    Private Function calcByNormsWithoutTeam(poolNorms As ComplexResource, norms As LocalNormWriters, parentVolume As Decimal, workResVolume As Decimal, codeStack As List(Of String),
                                            parentRes As ResProperties, parentQuantity As Integer, parentUtilization As Single) As List(Of TreeNode)
        For Each n In norms
            Dim qnt As Integer = parentQuantity
            If n.Resource.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork Then
                If qnt = 0 Then
                    qnt = 1
                End If
                If n.Utilization = 0 Then
                    n.Utilization = parentUtilization
                End If
            End If
            n.Quantity = n.Quantity * qnt
        Next

        ' producingWorkVolume is parentVolume divided by the combined output rate. For example,
        ' parentVolume 100 and one norm with productivity 5, quantity 2 and utilization 1 give
        ' producingProd 10 and producingWorkVolume 10, so that norm's volume is 10 × 2 × 1 = 20.
        ' With no producing norm it stays 0.
        Dim producingProd As Decimal = 0
        Dim producingNorms = ""

        For Each n In norms
            If n.Productivity > 0 Then
                producingNorms = IIf(producingNorms = "", n.NormCode, producingNorms & " + " & n.NormCode)
                producingProd += CDec(n.Productivity * n.Quantity * n.Utilization)
            End If
        Next

        Dim producingWorkVolume As Decimal = 0

        If producingProd > 0 Then
            toLog($"Суммарная производительность нормативов {producingNorms}: {producingProd}", Messages.LogLevel.Info)
            producingWorkVolume = parentVolume / producingProd
        End If

        Dim result As New List(Of TreeNode)

        For Each n In norms
            ' Payment-category norms get no node and no recorded value.
            If n.Resource.Category <> ResProperties.Categories.Payment Then
                Dim res As New TreeNode(n)
                result.Add(res)

                Dim volume, dividedVolume As Decimal
                Dim isFact = False

                ' Actual work is used only when CalculateActual is set and the existing assignment
                ' for this resource is in fact mode. A resource that already has a recorded value
                ' gets 0 instead.
                Dim locNorm = sourceAssns.ItemByResName(n.Resource.Name)
                If locNorm IsNot Nothing AndAlso locNorm.Actualization = LocalNorm.ActualizationMode.fact And CalculateActual Then
                    isFact = True
                End If
                If isFact Then
                    If NewAssnValues.ContainsRes(n.Resource.Name) Then
                        volume = 0
                        toLog($"Фактический объем ресурса [{n.Resource.Name}] проигнорирован", Messages.LogLevel.Warning)
                    Else
                        volume = locNorm.ActualWork
                        toLog($"Используем фактический объем ресурса [{n.Resource.Name}]: {volume}")
                    End If
                    dividedVolume = volume
                Else
                    ' Non-fact path, starting from the fixed expense. Producing norms, and norms
                    ' without a rate, take their share of producingWorkVolume. Rate norms scale by
                    ' the undivided workResVolume for machine and work categories and by
                    ' parentVolume otherwise, divided by Multiplier. For example, rate 3, volume
                    ' 200 and Multiplier 100 give 6.
                    volume = n.FixedExpense
                    If n.Productivity > 0 Or n.Rate = 0 Then
                        volume = volume + CDec(producingWorkVolume * n.Quantity * n.Utilization)
                    Else
                        If n.Resource.Category = ResProperties.Categories.Machine Or n.Resource.Category = ResProperties.Categories.Work Then
                            volume += n.Rate * workResVolume / poolNorms.Multiplier
                        Else
                            volume += n.Rate * parentVolume / poolNorms.Multiplier
                        End If
                    End If
                    ' Materials with a utilization also add the parent's StandardRate ×
                    ' parentVolume × utilization.
                    If n.Resource.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial And n.Utilization > 0 Then
                        volume = volume + CDec(parentRes.StandardRate * parentVolume * n.Utilization)
                    End If
                    ' For machine, work and material, only dividedVolume carries the correction.
                    ' For example, volume 50 with Correction 0.1 records 50 but passes 55 down to
                    ' the children. Other categories record the corrected value too.
                    If n.Resource.Category = ResProperties.Categories.Machine Or n.Resource.Category = ResProperties.Categories.Work Or n.Resource.Category = ResProperties.Categories.Material Then
                        dividedVolume = volume * (1 + n.Correction)
                    Else
                        volume = volume * CDec(1 + n.Correction)
                        dividedVolume = volume
                    End If
                    toLog($"Вычислен ресурс [{n.Resource.Name}]: volume {volume.ToString("F")} -> {dividedVolume.ToString("F")}; quantity {n.Quantity}; utilization: {n.Utilization}", Messages.LogLevel.Info)

                End If

                _newAssnValues.Add(n, n.NormCode, volume, n.Utilization * n.Quantity, parentRes.Name)

                ' Each child gets its own copy of the stack, so sibling branches never see each
                ' other's codes.
                Dim newStack As New List(Of String)(codeStack)

                res.Work = volume

                ' dividedVolume becomes the child's parentVolume and the recorded volume becomes
                ' its workResVolume.
                res.Children = expandNorm(dividedVolume, volume, newStack, n.Resource, n.Quantity, n.Utilization)
            End If
        Next

        Return result
    End Function


    ''' <summary>
    ''' Looks for a loop before pushing this resource's code, then finds the norms that expand it.
    ''' Payment resources and resources without norms expand to nothing.
    ''' </summary>
    Private Function expandNorm(parentVolume As Decimal, workResVolume As Decimal, codeStack As List(Of String),
                                parentRes As ResProperties, Optional parentQuantity As Integer = 0, Optional parentUtilization As Single = 0) As List(Of TreeNode)

        If detectInfiniteLoop(parentRes.Code, codeStack) Then
            infiniteLoop = True
        End If
        If infiniteLoop Then
            Return New List(Of TreeNode)
        End If

        codeStack.Add(parentRes.Code)

        If parentRes.Category = ResProperties.Categories.Payment Then
            Return New List(Of TreeNode)
        End If

        Dim poolNorms As ComplexResource = Nothing

        If Not normStore.ContainsResName(parentRes.Name) Then
            ' Resources not in the pool get a temporary complex resource. It is built from
            ' existing assignments whose norm code has exactly two "_" parts with this resource's
            ' code first, for example "A1_B2" for code A1.
            poolNorms = New ComplexResource(normStore, parentRes)
            For Each assn In sourceAssns
                Dim codeParts() = assn.NormCode.Split("_"c)
                If codeParts.Length = 2 AndAlso codeParts(0) = parentRes.Code Then
                    Dim srcNorm As New SourceNorm(assn.Resource)
                    srcNorm.FixedExpense = assn.FixedExpense
                    srcNorm.Productivity = assn.Productivity
                    srcNorm.Rate = assn.Rate
                    srcNorm.Quantity = assn.Quantity
                    srcNorm.Utilization = assn.Utilization
                    srcNorm.Correction = assn.Correction
                    poolNorms.AddNorm(assn.Resource, srcNorm)
                End If
            Next
        Else
            poolNorms = normStore.GetCRByName(parentRes.Name)
        End If

        If poolNorms.CountNorms = 0 Then
            Return New List(Of TreeNode)
        End If

        ' Norms here are validated through addTmpNorm, unlike on the team path.
        Dim localNorms = getLocalNorms(poolNorms, True)

        Return calcByNormsWithoutTeam(poolNorms, localNorms, parentVolume, workResVolume, codeStack, parentRes, parentQuantity, parentUtilization)

    End Function


    ''' <summary>
    ''' Вычисляет значения нормируемых ресурсов
    ''' </summary>
    Public Function Calculate(volume As Decimal, res As ResProperties, ByRef pTeamAssns As List(Of TeamAssignment)) As List(Of TreeNode)

        ' With team assignments, computes each team's share and then the uncovered norms.
        ' Otherwise it expands the resource directly. An unknown resource or one with no norms on
        ' the team path returns an empty list without logging.
        teamAssns = pTeamAssns

        Dim result As New List(Of TreeNode)

        If teamAssns.Count > 0 Then

            Dim poolNorms As ComplexResource = normStore.GetCRByName(res.Name)

            If poolNorms Is Nothing Then
                Return result
            End If

            If poolNorms.CountNorms = 0 Then
                Return result
            End If

            Dim normsByTeam As New Dictionary(Of String, LocalNormWriters)
            Dim norms As New LocalNormWriters

            collectNormsFromAssignedTeams(poolNorms, normsByTeam, norms)

            ' The first pass records productivity per team code. A duplicate code is logged and
            ' the first value kept. A team with zero productivity is not recorded, so its
            ' producing members get a norm volume of 0 later.
            Dim teamsProductivity As Decimal = 0
            Dim teamProductivity As New Dictionary(Of String, Decimal)
            For Each a In teamAssns
                If normStore.ContainsTeamName(a.Name) Then
                    Dim t = normStore.GetTeamByName(a.Name)
                    toLog($"Команда {t.Code}", Messages.LogLevel.Info)
                    Dim locNorms = normsByTeam(t.Name)
                    Dim prod = getTeamProductivity(t, poolNorms, locNorms)
                    If prod > 0 Then
                        If teamProductivity.ContainsKey(t.Code) Then
                            toLog($"Назначено более одной команды с кодом {t.Code}", Messages.LogLevel.Err)
                        Else
                            teamProductivity.Add(t.Code, prod)
                            toLog($"Производительность команды относительно ресурса [{res.Name}]: {prod.ToString("F")}", Messages.LogLevel.Info)
                        End If
                    Else
                        toLog("Команда не может производить ресурс, на который она назначена", Messages.LogLevel.Warning)
                    End If
                    teamsProductivity += prod
                End If
            Next
            If teamsProductivity <= 0 Then
                toLog($"Ресурс [{res.Name}] не может быть произведен назначенными командами", Messages.LogLevel.Warning)
            End If

            For Each a In teamAssns
                If normStore.ContainsTeamName(a.Name) Then

                    Dim t = normStore.GetTeamByName(a.Name)

                    Dim teamLocalNorms = normsByTeam(t.Name)
                    Dim teamNode As New TreeNode(t)
                    result.Add(teamNode)

                    ' Each team starts its own stack with its code, so loops through the team are
                    ' detected per team.
                    Dim stack As New List(Of String)
                    stack.Add(t.Code)

                    Dim teamVolume As Decimal

                    If CalculateActual Then
                        teamVolume = a.ActualWork
                    Else
                        teamVolume = a.Work
                    End If

                    ' A producing member takes team work ÷ team productivity × quantity ×
                    ' utilization. For example, 300 ÷ 15 = 20, then × 2 × 0.5 = 20. Other members
                    ' use rate × teamVolume ÷ Multiplier. The correction applies to the whole
                    ' value, which is passed down as both volumes.
                    For Each member In t.Members
                        Dim memberNorm As LocalNormWriter = Nothing
                        For Each ln In teamLocalNorms
                            If ln.Resource.Name = member.ResName Then
                                memberNorm = ln
                                Exit For
                            End If
                        Next
                        If memberNorm IsNot Nothing Then
                            Dim rNode As New TreeNode(memberNorm)
                            teamNode.Children.Add(rNode)
                            Dim calcVolume As Decimal = memberNorm.FixedExpense
                            If memberNorm.Productivity > 0 Then
                                Dim normVolume As Decimal = 0
                                If teamProductivity.ContainsKey(t.Code) Then normVolume = teamVolume / teamProductivity(t.Code)
                                calcVolume += CDec(normVolume * memberNorm.Quantity * memberNorm.Utilization)
                            Else
                                calcVolume += memberNorm.Rate * teamVolume / poolNorms.Multiplier
                            End If
                            calcVolume *= CDec(1 + memberNorm.Correction)

                            toLog($"Вычислен ресурс [{memberNorm.Resource.Name}]: volume {calcVolume.ToString("F")}; quantity {memberNorm.Quantity}; utilization: {memberNorm.Utilization}", Messages.LogLevel.Info)

                            _newAssnValues.Add(memberNorm, memberNorm.NormCode, calcVolume, memberNorm.Utilization * memberNorm.Quantity, res.Name)

                            Dim newStack As New List(Of String)(stack)

                            rNode.Work = calcVolume

                            rNode.Children = expandNorm(calcVolume, calcVolume, newStack, memberNorm.Resource, memberNorm.Quantity, memberNorm.Utilization)
                        End If
                    Next

                    ' Team cost items use the code "TeamCode_Role", and an existing assignment
                    ' with exactly that code overrides the defaults. Every item is queued as a new
                    ' assignment and recorded with quantity-utilization 0 under the team's name.
                    ' Materials with a utilization add the team resource's StandardRate ×
                    ' teamVolume × utilization.
                    For Each srcNorm In t.CostItems ' статьи из команды
                        Dim code = $"{t.Code}_{srcNorm.Role}"
                        Dim localNorm As LocalNormWriter = LocalNormWriter.CreateFrom(normStore, srcNorm, code)
                        Dim assn = sourceAssns.ItemByNormCode(code)
                        If assn IsNot Nothing Then
                            localNorm.Copy(assn)
                        End If
                        Dim resNode As New TreeNode(localNorm)
                        teamNode.Children.Add(resNode)
                        Dim resVolume As Decimal = localNorm.FixedExpense
                        resVolume += localNorm.Rate * teamVolume / poolNorms.Multiplier

                        If localNorm.Resource.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial And localNorm.Utilization > 0 Then
                            resVolume = resVolume + CDec(t.Resource.StandardRate * teamVolume * localNorm.Utilization)
                        End If

                        resVolume *= CDec(1 + localNorm.Correction)
                        toLog($"Вычислена статья [{localNorm.Resource.Name}]: volume {resVolume.ToString("F")}; quantity {localNorm.Quantity}; utilization: {localNorm.Utilization}", Messages.LogLevel.Info)

                        _newAssignments.Add(localNorm)
                        _newAssnValues.Add(localNorm, code, resVolume, 0, t.Name)

                        Dim newStack As New List(Of String)(stack)

                        resNode.Work = resVolume
                        resNode.Children = expandNorm(resVolume, resVolume, newStack, localNorm.Resource, localNorm.Quantity, localNorm.Utilization)
                    Next
                End If
            Next

            ' Norms that no team covers are computed against the full volume with a fresh stack,
            ' and quantity and utilization 0.
            result.AddRange(calcByNormsWithoutTeam(poolNorms, norms, volume, volume, New List(Of String), res, 0, 0))

        Else

            ' Without teams, quantity and utilization default to 0, so work norms fall back to
            ' quantity 1 and keep their own utilization.
            result.AddRange(expandNorm(volume, volume, New List(Of String), res))

        End If

        Return result

    End Function


    ''' <summary>
    ''' Computes a team's productivity for cr outside Calculate. Both helpers it calls also append
    ''' to NewAssignments.
    ''' </summary>
    Public Function GetTeamProductivity2(team As ResourceTeam, cr As ComplexResource) As Decimal
        Dim localNorms = getLocalNorms(cr)
        Dim res As New List(Of LocalNormWriter)
        Dim normsInTeam As New LocalNormWriters

        collectTeamNorms(team, cr, localNorms, res, normsInTeam)

        Return getTeamProductivity(team, cr, normsInTeam)
    End Function


End Class

End Namespace
