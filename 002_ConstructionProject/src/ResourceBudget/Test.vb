' Runs self-checks of the resource-budget norm calculator in a fixed order and reports the results
' only through the supplied CalcLogger: a pass message at Warning level, or a list of mismatches
' at Err level. Tiling builds a small tiling norm pool of tile, glue, mix, worker, salary, tax and
' material cost. It compares the values NormCalculator produces, or the assignments produced on a
' live MS Project task, with hand-computed expectations. Productivity crosses eleven teams with
' eleven sets of local norm overrides and checks each team productivity against a table.
' PoolStorage checks that an XML norm pool survives loading and saving unchanged.
Imports ConstructionProject.ResourceBudget

Namespace ResourceBudget
Friend Class Test
  Public Shared Sub TestModule(logger As CalcLogger)
    ' The constructor builds the norm pool, and each public Tiling test rebuilds it before
    ' running. Resources and teams that one scenario adds therefore do not carry into the next, so
    ' the call order below only affects log order.
    Dim tiling As New Tiling(logger)
    'Новый тест
    tiling.TestPlanContext()
    'Старый тест
    tiling.TestPlan()
    tiling.TestFact()
    tiling.TestProductivity()
    tiling.TestTeam()
    tiling.TestTeam2()

    ' Productivity builds its own NormPool and shares nothing with the Tiling scenarios above.
    Dim productivity As New Productivity(logger)
    productivity.Test()

    ' Runs last and is independent of the earlier tests. It needs the two XML strings from the
    ' Tests resources.
    PoolStorage.Test(logger)
  End Sub

  ''' <summary>
  ''' Checks NormCalculator.GetTeamProductivity2 against a table of expected team productivities.
  ''' The table covers every combination of a team and a local-override set.
  ''' </summary>
  Private Class Productivity
    Private logger As CalcLogger

    Public Sub New(pLogger As CalcLogger)
      logger = pLogger
    End Sub

    ''' <summary>
    ''' Result holds one expected productivity per override set in ltr, in the same order. The check
    ''' loop indexes it by the set's position.
    ''' </summary>
    Private Structure TeamResult
      Dim Team As ResourceTeam
      Dim Result() As Decimal
    End Structure

    Public Sub Test()
      Dim res1 As ResProperties
      Dim res2 As ResProperties
      Dim res3 As ResProperties
      Dim res4 As ResProperties
      Dim res5 As ResProperties
      Dim res6 As ResProperties
      Dim tm1 As TeamMember
      Dim tm2 As TeamMember
      Dim tm3 As TeamMember
      Dim tm4 As TeamMember
      Dim tm5 As TeamMember

      ' Three labour resources share the code РАБ, and two machines share the code ЭКС. Only
      ' Рабочий and Экскаватор get norms in the complex resource below.
      res1 = New ResProperties("3.ТРУД", Nothing)
      res1.Name = "Рабочий"
      res1.Code = "РАБ"
      tm1 = New TeamMember(res1)
      tm1.Quantity = 3
      tm1.Utilization = 0.7F

      res2 = New ResProperties("3.ТРУД", Nothing)
      res2.Name = "Наемник"
      res2.Code = "РАБ"
      tm2 = New TeamMember(res2)
      tm2.Quantity = 2
      tm2.Utilization = 0.8F

      res3 = New ResProperties("3.ТРУД", Nothing)
      res3.Name = "Таджик"
      res3.Code = "РАБ"
      tm3 = New TeamMember(res3)
      tm3.Quantity = 4
      tm3.Utilization = 0.6F

      res4 = New ResProperties("4.МАШ", Nothing)
      res4.Name = "Экскаватор"
      res4.Code = "ЭКС"
      tm4 = New TeamMember(res4)
      tm4.Quantity = 2
      tm4.Utilization = 0.6F

      res5 = New ResProperties("4.МАШ", Nothing)
      res5.Name = "Трактор"
      res5.Code = "ЭКС"
      tm5 = New TeamMember(res5)
      tm5.Quantity = 3
      tm5.Utilization = 0.7F

      Dim pool As New NormPool
      Dim cr As ComplexResource

      'Выемка
      res6 = New ResProperties("0.ОБЪЕМЫ", Nothing)
      res6.Name = "Выемка грунта"
      res6.Code = "ВЫЕ"
      cr = New ComplexResource(pool, res6)

      ' Base norms for the excavation work: productivity 0.5 for Рабочий and 6 for Экскаватор.
      Dim sn As SourceNorm
      sn = New SourceNorm(res1)
      sn.Productivity = 0.5
      cr.AddNorm(res1, sn)
      sn = New SourceNorm(res4)
      sn.Productivity = 6
      cr.AddNorm(res4, sn)

      pool.AddCR(cr)

      Dim teamResults As New List(Of TeamResult)
      Dim tr As TeamResult
      Dim team As ResourceTeam

      'Команда 1
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 1"
      res6.Code = "КОМ1"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res1, tm1)
      tr = New TeamResult
      tr.Team = team
      ' The expected values follow quantity × utilization × productivity. Without an override this
      ' is 3 × 0.7 × 0.5 = 1.05. In the sets that contain the Рабочий override of 0.4 (positions
      ' 1, 3, 5 and 6) it is 3 × 0.7 × 0.4 = 0.84.
      tr.Result = {1.05, 0.84, 1.05, 0.84, 1.05, 0.84, 0.84, 1.05, 1.05, 1.05, 1.05}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 2
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 2"
      res6.Code = "КОМ2"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res2, tm2)
      tr = New TeamResult
      tr.Team = team
      ' Наемник has no norm of its own, yet its base value is 2 × 0.8 × 0.5 = 0.8, using the
      ' productivity of Рабочий, which has the same code. Only sets that contain the Наемник
      ' override give 2 × 0.8 × 0.6 = 0.96. The Рабочий override in set 1 leaves it at 0.8.
      tr.Result = {0.8, 0.8, 0.96, 0.96, 0.96, 0.8, 0.8, 0.96, 0.96, 0.96, 0.96}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 3
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 3"
      res6.Code = "КОМ3"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res2, tm2)
      team.AddMember(res1, tm1)
      tr = New TeamResult
      tr.Team = team
      ' A team's value is the sum over its members: 0.8 + 1.05 = 1.85 with no override.
      tr.Result = {1.85, 1.64, 2.01, 1.8, 2.01, 1.64, 1.64, 2.01, 2.01, 2.01, 2.01}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 4
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 4"
      res6.Code = "КОМ4"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res2, tm2)
      team.AddMember(res3, tm3)
      tr = New TeamResult
      tr.Team = team
      ' Таджик adds 4 × 0.6 × 0.5 = 1.2, giving 2.0. In set 4, with both Наемник and Таджик
      ' overrides, the total is 0.96 + 2.4 × 0.3 = 1.68.
      tr.Result = {2, 2, 2.16, 2.16, 1.68, 2, 2, 2.16, 2.16, 1.68, 1.68}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 5
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 5"
      res6.Code = "КОМ5"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res1, tm1)
      team.AddMember(res4, tm4)
      tr = New TeamResult
      tr.Team = team
      ' 1.05 + 2 × 0.6 × 6 = 8.25 with no override. With the Рабочий and Экскаватор overrides it
      ' is 0.84 + 2 × 0.6 × 5 = 6.84.
      tr.Result = {8.25, 8.04, 8.25, 8.04, 8.25, 6.84, 8.04, 7.05, 8.25, 7.05, 8.25}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 6
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 6"
      res6.Code = "КОМ6"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res1, tm1)
      team.AddMember(res5, tm5)
      tr = New TeamResult
      tr.Team = team
      ' Трактор has no norm, so its base uses Экскаватор's 6: 1.05 + 3 × 0.7 × 6 = 13.65. The
      ' tractor override of 4 gives 0.84 + 8.4 = 9.24 in set 6.
      tr.Result = {13.65, 13.44, 13.65, 13.44, 13.65, 13.44, 9.24, 13.65, 9.45, 13.65, 9.45}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 7
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 7"
      res6.Code = "КОМ7"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res2, tm2)
      team.AddMember(res5, tm5)
      tr = New TeamResult
      tr.Team = team
      tr.Result = {13.4, 13.4, 13.56, 13.56, 13.56, 13.4, 9.2, 13.56, 9.36, 13.56, 9.36}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 8
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 8"
      res6.Code = "КОМ8"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res1, tm1)
      team.AddMember(res2, tm2)
      team.AddMember(res4, tm4)
      tr = New TeamResult
      tr.Team = team
      tr.Result = {9.05, 8.84, 9.21, 9, 9.21, 7.64, 8.84, 8.01, 9.21, 8.01, 9.21}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 9
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 9"
      res6.Code = "КОМ9"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res1, tm1)
      team.AddMember(res2, tm2)
      team.AddMember(res5, tm5)
      tr = New TeamResult
      tr.Team = team
      tr.Result = {14.45, 14.24, 14.61, 14.4, 14.61, 14.24, 10.04, 14.61, 10.41, 14.61, 10.41}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 10
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 10"
      res6.Code = "КОМ10"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res3, tm3)
      team.AddMember(res2, tm2)
      team.AddMember(res4, tm4)
      tr = New TeamResult
      tr.Team = team
      tr.Result = {9.2, 9.2, 9.36, 9.36, 8.88, 8, 9.2, 8.16, 9.36, 7.68, 8.88}
      teamResults.Add(tr)
      pool.AddTeam(team)

      'Команда 11
      res6 = New ResProperties("5.КОМАНДЫ", Nothing)
      res6.Name = "Команда 11"
      res6.Code = "КОМ11"
      team = New ResourceTeam(pool, res6)
      team.AddMember(res3, tm3)
      team.AddMember(res2, tm2)
      team.AddMember(res5, tm5)
      tr = New TeamResult
      tr.Team = team
      tr.Result = {14.6, 14.6, 14.76, 14.76, 14.28, 14.6, 10.4, 14.76, 10.56, 14.28, 10.08}
      teamResults.Add(tr)
      pool.AddTeam(team)

      ' Each LocalNormReaders in ltr is one override set. Its position must match the column order
      ' of every Result array.
      Dim ltr As List(Of LocalNormReaders)
      Dim lnrVetRab As LocalNormReader
      Dim lnrVetRab2 As LocalNormReader
      Dim lnrVetRab3 As LocalNormReader
      Dim lnrVetEks As LocalNormReader
      Dim lnrVetEks3 As LocalNormReader

      'Выемка Норма Рабочий
      lnrVetRab = New LocalNormReader(res1, "ВЫЕ_РАБ")
      lnrVetRab.Productivity = 0.4

      'Выемка Норма Наемник
      lnrVetRab2 = New LocalNormReader(res2, "ВЫЕ_РАБ")
      lnrVetRab2.Productivity = 0.6

      'Выемка Норма Таджик
      lnrVetRab3 = New LocalNormReader(res3, "ВЫЕ_РАБ")
      lnrVetRab3.Productivity = 0.3

      'Выемка Норма Экскаватор
      lnrVetEks = New LocalNormReader(res4, "ВЫЕ_ЭКС")
      lnrVetEks.Productivity = 5

      'Выемка Норма Трактор
      lnrVetEks3 = New LocalNormReader(res5, "ВЫЕ_ЭКС")
      lnrVetEks3.Productivity = 4

      'Локальные наборы норм
      ltr = New List(Of LocalNormReaders)
      Dim train As LocalNormReaders

      'Без локальных норм
      train = New LocalNormReaders
      ltr.Add(train)

      'Только рабочий
      train = New LocalNormReaders
      train.Add(lnrVetRab)
      ltr.Add(train)

      'Наемник
      train = New LocalNormReaders
      train.Add(lnrVetRab2)
      ltr.Add(train)

      'Рабочий, наемник
      train = New LocalNormReaders
      train.Add(lnrVetRab)
      train.Add(lnrVetRab2)
      ltr.Add(train)

      'Наемник и Таджик
      train = New LocalNormReaders
      train.Add(lnrVetRab2)
      train.Add(lnrVetRab3)
      ltr.Add(train)

      'Рабочий и Экскаватор
      train = New LocalNormReaders
      train.Add(lnrVetRab)
      train.Add(lnrVetEks)
      ltr.Add(train)

      'Рабочий и Трактор
      train = New LocalNormReaders
      train.Add(lnrVetRab)
      train.Add(lnrVetEks3)
      ltr.Add(train)

      'Наемник и Экскаватор
      train = New LocalNormReaders
      train.Add(lnrVetRab2)
      train.Add(lnrVetEks)
      ltr.Add(train)

      'Наемник и Трактор
      train = New LocalNormReaders
      train.Add(lnrVetRab2)
      train.Add(lnrVetEks3)
      ltr.Add(train)

      'Наемник, Таджик и Экскаватор
      train = New LocalNormReaders
      train.Add(lnrVetRab2)
      train.Add(lnrVetRab3)
      train.Add(lnrVetEks)
      ltr.Add(train)

      'Наемник, Таджик и Трактор
      train = New LocalNormReaders
      train.Add(lnrVetRab2)
      train.Add(lnrVetRab3)
      train.Add(lnrVetEks3)
      ltr.Add(train)

      ' Both counters are Byte, so they can count at most 255 teams or sets. teamNum is reported
      ' from 1 and n from 0.
      Dim teamNum As Byte = 1
      Dim testingSuccess As Boolean = True
      For Each testSet As TeamResult In teamResults
        Dim n As Byte = 0
        For Each lnrSet As LocalNormReaders In ltr

          ' A fresh calculator is built for each team and set pair, so no state from one check
          ' reaches the next.
          Dim cc As New NormCalculator(pool, lnrSet, logger, 1)
          Dim res As Decimal = cc.GetTeamProductivity2(testSet.Team, cr)

          ' Decimal equality with no tolerance, unlike Tiling.approxEqual. The computed value must
          ' match the table exactly.
          If res <> testSet.Result(n) Then
            logger.Log("Несовпадение: команда " & teamNum & ", тестовый набор " & n &
                       ", правильно " & testSet.Result(n) & ", вычислено " & res, -1, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
            ' The loop keeps going after a mismatch, so every failing pair is logged. The success
            ' message appears only if there were none.
            testingSuccess = False
          End If
          n += 1
        Next
        teamNum += 1
      Next

      If testingSuccess Then logger.Log("Тест производительности команд пройден успешно", -1, GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
    End Sub
  End Class

  ''' <summary>
  ''' Plan, actual, productivity and team scenarios for one tiling job. Each scenario rebuilds the
  ''' pool and the expectations, runs a calculation, and compares the resulting assignments per
  ''' resource name.
  ''' </summary>
  Private Class Tiling
    Private rTiling As ResProperties
    Private rTile As ResProperties
    Private rGlue As ResProperties
    Private rWorker As ResProperties
    Private rWorker2 As ResProperties
    Private rSalary As ResProperties
    Private rTax As ResProperties
    Private rMix As ResProperties
    Private rMaterials As ResProperties
    ''' <summary>
    ''' Replaced by each createTilingNorms call. The productivity and team scenarios then add
    ''' resources and teams to the new pool.
    ''' </summary>
    Private np As NormPool
    Private volumeUnits As Decimal

    ''' <summary>
    ''' Keyed by resource name. Resources that a scenario does not list are skipped by
    ''' checkCalcResult but cause a lookup failure in TestPlanContext.
    ''' </summary>
    Private expectedResult As Dictionary(Of String, AssignmentValue)
    Private logger As CalcLogger

    ''' <summary>
    ''' Units is the assignment's units, for example 3 workers. Work is the total quantity, for
    ''' example 220 worker hours.
    ''' </summary>
    Private Class AssignmentValue
      Public Units As Decimal
      Public Work As Decimal

      Public Sub New(pUnits As Decimal, pWork As Decimal)
        Units = pUnits
        Work = pWork
      End Sub

      ''' <summary>
      ''' For materials and cost items the expected Units and Work are the same quantity.
      ''' </summary>
      Public Sub New(pUnits As Decimal)
        Units = pUnits
        Work = pUnits
      End Sub
    End Class

    Public Sub New(pLogger As CalcLogger)
      logger = pLogger
      createTilingNorms()
    End Sub

    ''' <summary>
    ''' Tiling consumes tile, glue and worker time. Worker time expands into salary and tax, and
    ''' glue into mix and more worker time. Mix and tile expand into a material cost centre, so one
    ''' volume cascades through four levels.
    ''' </summary>
    Private Sub createTilingNorms()
      np = New NormPool
      Dim cr As ComplexResource

      rTiling = New ResProperties("0.ОБЪЕМЫ", Nothing)
      rTiling.Name = "Укладка плитки"
      rTiling.Code = "УКЛ"
      cr = New ComplexResource(np, rTiling)

      rTile = New ResProperties("2.МАТ", Nothing)
      rTile.Name = "Плитка"
      rTile.Code = "ПЛИ"
      Dim snTile As SourceNorm = New SourceNorm(rTile)
      snTile.SetDefaults(rTile)
      ' Rate is the amount per unit of the parent: 100 units of tiling need 110 tiles and 200
      ' glue.
      snTile.Rate = 1.1

      rGlue = New ResProperties("2.МАТ", Nothing)
      rGlue.Name = "Клей"
      rGlue.Code = "КЛЕ"
      Dim snGlue As SourceNorm = New SourceNorm(rGlue)
      snGlue.SetDefaults(rGlue)
      snGlue.Rate = 2

      rWorker = New ResProperties("3.ТРУД", Nothing)
      rWorker.Name = "Рабочий"
      rWorker.Code = "РАБ"
      rWorker.StandardRate = 1000!
      Dim snWorker As SourceNorm = New SourceNorm(rWorker)
      snWorker.SetDefaults(rWorker)
      ' The expectations treat this as 100 / 0.5 = 200 worker hours for 100 units of tiling, with
      ' 2 as the worker count.
      snWorker.Productivity = 0.5
      snWorker.Quantity = 2

      cr.AddNorm(rTile, snTile)
      cr.AddNorm(rGlue, snGlue)
      cr.AddNorm(rWorker, snWorker)
      np.AddCR(cr)

      'Зарплата
      rSalary = New ResProperties("1.СТАТЬИ", Nothing)
      rSalary.Name = "Зарплата"
      rSalary.Code = "ЗП"
      Dim snSalary As SourceNorm = New SourceNorm(rSalary)
      snSalary.SetDefaults(rSalary)
      snSalary.Utilization = 0.4

      'Налоги
      rTax = New ResProperties("1.СТАТЬИ", Nothing)
      rTax.Name = "Налоги"
      rTax.Code = "НАЛ"
      Dim snTax As SourceNorm = New SourceNorm(rTax)
      snTax.SetDefaults(rTax)
      snTax.Utilization = 0.6

      ' Salary and tax are 0.4 and 0.6 shares of the worker's StandardRate of 1000 per hour.
      Dim crWork As New ComplexResource(np, rWorker)
      crWork.AddNorm(rSalary, snSalary)
      crWork.AddNorm(rTax, snTax)
      np.AddCR(crWork)

      'Смесь клеевая
      rMix = New ResProperties("2.МАТ", Nothing)
      rMix.Name = "Смесь клеевая"
      rMix.Code = "СМЕ"
      Dim snMix As SourceNorm = New SourceNorm(rMix)
      snMix.SetDefaults(rMix)
      snMix.Rate = 0.5

      ' Worker time for mixing glue: 0.1 hour per glue unit, so 200 glue adds 20 worker hours and
      ' 1 more worker.
      Dim snWorkerGlue As SourceNorm = New SourceNorm(rWorker)
      snWorkerGlue.SetDefaults(rWorker)
      snWorkerGlue.Rate = 0.1
      snWorkerGlue.Quantity = 1

      Dim crGlue As New ComplexResource(np, rGlue)
      crGlue.AddNorm(rMix, snMix)
      crGlue.AddNorm(rWorker, snWorkerGlue)
      np.AddCR(crGlue)

      'Затраты на материалы
      rMaterials = New ResProperties("6.ЦЕНТРЫ", Nothing)
      rMaterials.Name = "Стоимость материалов"
      rMaterials.Code = "СТО"
      ' Cost per unit: 40 for mix and 800 for tile, which gives 100 × 40 + 110 × 800 = 92000.
      Dim crMaterials As New ComplexResource(np, rMix)
      Dim snMaterials1 As SourceNorm = New SourceNorm(rMaterials)
      snMaterials1.SetDefaults(rMaterials)
      snMaterials1.Rate = 40

      crMaterials.AddNorm(rMaterials, snMaterials1)
      np.AddCR(crMaterials)

      Dim crMaterials2 As New ComplexResource(np, rTile)
      Dim snMaterials2 As SourceNorm = New SourceNorm(rMaterials)
      snMaterials2.SetDefaults(rMaterials)
      snMaterials2.Rate = 800

      crMaterials2.AddNorm(rMaterials, snMaterials2)
      np.AddCR(crMaterials2)
    End Sub


    ''' <summary>
    ''' Expectations for 100 units with the base norms. Salary 880 per unit comes from 220 hours ×
    ''' 1000 × 0.4 / 100. The total 312000 is salary 88000 + tax 132000 + materials 92000.
    ''' </summary>
    Private Sub generatePlanTestData()
      createTilingNorms()

      volumeUnits = 100
      expectedResult = New Dictionary(Of String, AssignmentValue)
      expectedResult.Add(rTiling.Name, New AssignmentValue(volumeUnits, volumeUnits)) '100 м ~ (50x2) час.
      expectedResult.Add(rSalary.Name, New AssignmentValue(880 * volumeUnits)) '1000x88
      expectedResult.Add(rTax.Name, New AssignmentValue(1320 * volumeUnits)) '1000x132
      expectedResult.Add(rTile.Name, New AssignmentValue(1.1 * volumeUnits)) '1.1x100
      expectedResult.Add(rGlue.Name, New AssignmentValue(2 * volumeUnits)) '2x100
      expectedResult.Add(rMix.Name, New AssignmentValue(1 * volumeUnits)) '1x100
      ' Units 3 = 2 tiling workers + 1 glue worker. Work 220 = 200 tiling hours + 20 glue hours.
      expectedResult.Add(rWorker.Name, New AssignmentValue(3, 2.2 * volumeUnits))
      expectedResult.Add(rMaterials.Name, New AssignmentValue(920 * volumeUnits))
      expectedResult.Add("Итог", New AssignmentValue(3120 * volumeUnits))
    End Sub

    Public Sub TestPlanContext()
      generatePlanTestData()

      ' Application state is changed for the duration of the processing and restored by Revert
      ' with the returned value.
      Dim asVal As AppState = AppState.Disable(False, False, True)

      ' Needs MS Project with an open active project, and edits that project directly.
      Dim prj As Microsoft.Office.Interop.MSProject.Project = PPInterop.application.ActiveProject
      Dim proc As New ProjectCalculator(prj)
      ' Prepare is shared and is called after the calculator is constructed and before
      ' ProcessAllTasks.
      ProjectCalculator.Prepare()

      Dim resName As String = "Укладка плитки"
      ' The resource comes from the tiling complex resource in np, so processing can find its
      ' norms.
      Dim crRes As Microsoft.Office.Interop.MSProject.Resource = np.GetCRByName(resName).Resource.AddToProject(prj)

      Dim task As Microsoft.Office.Interop.MSProject.Task = prj.Tasks.Add(resName)

      Dim ass As Microsoft.Office.Interop.MSProject.Assignment = AssignmentHelper.GetOrCreateAssnByRes(task, crRes)
      ' Interop Work is in minutes, so 100 units of volume are entered as 6000.
      ass.Work = volumeUnits * 60

      proc.ProcessAllTasks(False, np, logger, False, False)

      AppState.Revert(asVal)

      Dim res As String = ""

      For Each ass In task.Assignments
        ' Every assignment the processing creates on the task must have an expected entry, or this
        ' lookup throws.
        Dim av As AssignmentValue = expectedResult(ass.ResourceName)

        ' This scales the AssignmentValue stored in expectedResult in place. TestPlan relies on
        ' generatePlanTestData building fresh instances before it checks them. Interop Work is in
        ' minutes for every resource type: a material's is its quantity times 60.
        av.Work *= 60

        ' Units are compared for every resource type here, while checkCalcResult compares them
        ' only for work resources.
        If Not approxEqual(av.Units, ass.Units) Then res &= "Ресурс [" & ass.ResourceName & "]. Expected Units: " & av.Units & ", Actual Units: " & ass.Units & vbNewLine
        If Not approxEqual(av.Work, ass.Work) Then res &= "Ресурс [" & ass.ResourceName & "]. Expected Work: " & av.Work & ", Actual Work: " & ass.Work & vbNewLine
      Next

      If res = "" Then
        logger.Log("План в интерфейсе - тест пройден", -1, GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
      Else
        logger.Log("План в интерфейсе - тест не пройден:" & vbNewLine & res, 3, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
      End If
    End Sub


    ''' <summary>
    ''' Reads the calculator's NewAssnValues rather than Project assignments and writes one log
    ''' entry for the whole scenario.
    ''' </summary>
    Private Sub checkCalcResult(name As String, nc As NormCalculator, expectedResult As Dictionary(Of String, AssignmentValue))
      Dim res As String = ""

      For Each resAss As AssignmentInfo In nc.NewAssnValues
        ' Resources without an expected entry are ignored, so a scenario can check a subset of the
        ' results.
        If expectedResult.ContainsKey(resAss.Resource.Name) Then

          Dim av As AssignmentValue = expectedResult(resAss.Resource.Name)

          ' Units are compared only for work-type resources. Work is compared for every resource.
          If resAss.Resource.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork And
            Not approxEqual(av.Units, resAss.Units) Then res &= "Ресурс [" & resAss.Resource.Name & "]. Expected Units: " & av.Units & ", Actual Units: " & resAss.Units & vbNewLine
          If Not approxEqual(av.Work, resAss.Work) Then res &= "Ресурс [" & resAss.Resource.Name & "]. Expected Work: " & av.Work & ", Actual Work: " & resAss.Work & vbNewLine
        End If
      Next

      If res = "" Then
        logger.Log(name + " - тест пройден", -1, GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
      Else
        logger.Log(name & " - тест не пройден:" & vbNewLine & res, -1, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
      End If
    End Sub

    Public Sub TestPlan()
      generatePlanTestData()

      ' Only the name and StandardRate are set on this volume resource. Its name matches the
      ' tiling complex resource in np.
      Dim resVol As New ResProperties("0.ОБЪЕМЫ", Nothing)
      resVol.Name = "Укладка плитки"
      resVol.StandardRate = 2000!

      Dim nc As New NormCalculator(np, New LocalNormReaders, logger, 1)
      ' No team assignments and no local overrides, so only the pool norms drive the result.
      nc.Calculate(volumeUnits, resVol, New List(Of TeamAssignment))

      checkCalcResult("План", nc, expectedResult)
    End Sub

    ''' <summary>
    ''' The worker's actual work replaces the norm-derived hours. Everything computed from worker
    ''' hours follows that figure, while the material chain keeps its plan values.
    ''' </summary>
    Public Sub TestFact()
      createTilingNorms()

      volumeUnits = 100
      expectedResult = New Dictionary(Of String, AssignmentValue)
      expectedResult.Add(rTiling.Name, New AssignmentValue(volumeUnits, volumeUnits)) '100 м ~ (50x2) час.
      ' 100 actual hours × 1000 × 0.4 = 40000, which is 400 × 100.
      expectedResult.Add(rSalary.Name, New AssignmentValue(400 * volumeUnits))
      expectedResult.Add(rTax.Name, New AssignmentValue(600 * volumeUnits))
      expectedResult.Add(rTile.Name, New AssignmentValue(1.1 * volumeUnits)) '1.1x100
      expectedResult.Add(rGlue.Name, New AssignmentValue(2 * volumeUnits)) '2x100
      expectedResult.Add(rMix.Name, New AssignmentValue(1 * volumeUnits)) '1x100
      ' Work equals the ActualWork of 100 set below. The 20 glue hours seen in the plan are not
      ' added on top, while Units stay 3.
      expectedResult.Add(rWorker.Name, New AssignmentValue(3, 1 * volumeUnits))
      expectedResult.Add(rMaterials.Name, New AssignmentValue(920 * volumeUnits))
      expectedResult.Add("Итог", New AssignmentValue(3120 * volumeUnits))

      Dim resVol As New ResProperties("0.ОБЪЕМЫ", Nothing)
      resVol.Name = "Укладка плитки"
      resVol.StandardRate = 2000!

      Dim ltr As New LocalNormReaders
      ' The override is tied to rWorker, so it must be the object that is in the current pool.
      Dim lnrWorker As New LocalNormReader(rWorker, "ПЛИ_РАБ")
      lnrWorker.Actualization = LocalNorm.ActualizationMode.fact
      lnrWorker.ActualWork = 100
      ltr.Add(lnrWorker)


      Dim calc As New NormCalculator(np, ltr, logger, 1)
      ' Without CalculateActual the fact mode on the override is not what this test expects to
      ' drive the result.
      calc.CalculateActual = True
      calc.Calculate(volumeUnits, resVol, New List(Of TeamAssignment))

      checkCalcResult("Факт", calc, expectedResult)


    End Sub

    ''' <summary>
    ''' Adds a second worker to the tiling job, so the duration comes from the combined
    ''' productivity.
    ''' </summary>
    Private Sub generateProductivityTestData()
      createTilingNorms()

      rWorker2 = New ResProperties("3.ТРУД", Nothing)
      rWorker2.Name = "Рабочий2"
      rWorker2.Code = "РАБ2"
      rWorker2.StandardRate = 1500!
      Dim snWorker2 As SourceNorm = New SourceNorm(rWorker2)
      snWorker2.SetDefaults(rWorker2)
      snWorker2.Utilization = 0.8
      snWorker2.Productivity = 0.75
      snWorker2.Quantity = 3

      'Зарплата Рабочий2
      Dim snSalary As SourceNorm = New SourceNorm(rSalary)
      snSalary.SetDefaults(rSalary)
      snSalary.Utilization = 0.4

      'Налоги Рабочий2
      Dim snTax As SourceNorm = New SourceNorm(rTax)
      snTax.SetDefaults(rTax)
      snTax.Utilization = 0.6

      'Ставки Рабочий2
      Dim crWork2 As New ComplexResource(np, rWorker2)
      crWork2.AddNorm(rSalary, snSalary)
      crWork2.AddNorm(rTax, snTax)
      np.AddCR(crWork2)

      'Добавили Рабочего2 в Укладку плитки
      Dim crRes As ComplexResource = np.GetCRByName("Укладка плитки")
      crRes.AddNorm(rWorker2, snWorker2)

      volumeUnits = 100
      expectedResult = New Dictionary(Of String, AssignmentValue)

      'Рабочий
      Dim snProd1 As Decimal = 2.8
      ' Combined productivity 2.8 = 2 × 0.5 for Рабочий, taking its utilization as 1, plus 3 ×
      ' 0.75 × 0.8 for Рабочий2. 100 / 2.8 ≈ 35.71 hours × 2 workers + 20 glue hours ≈ 91.43.
      Dim WorkQty1 As Decimal = volumeUnits / snProd1 * 2 * 1 + 20.0 'Рабочий занят самой укладкой и разведением клея

      'Рабочий2
      Dim WorkQty2 As Decimal = volumeUnits / snProd1 * 3 * 0.8

      'Зарплата
      expectedResult.Add(rSalary.Name, New AssignmentValue(WorkQty1 * 1000 * 0.4 + WorkQty2 * 1500 * 0.4))
      'Налоги
      expectedResult.Add(rTax.Name, New AssignmentValue(WorkQty1 * 1000 * 0.6 + WorkQty2 * 1500 * 0.6))

      expectedResult.Add(rTile.Name, New AssignmentValue(1.1 * volumeUnits)) '1.1x100
      expectedResult.Add(rGlue.Name, New AssignmentValue(2 * volumeUnits)) '2x100
      expectedResult.Add(rMix.Name, New AssignmentValue(1 * volumeUnits)) '1x100
      expectedResult.Add(rWorker.Name, New AssignmentValue(3, WorkQty1))
      ' Units 2.4 = 3 workers × 0.8 utilization. Work ≈ 35.71 × 3 × 0.8 ≈ 85.71.
      expectedResult.Add(rWorker2.Name, New AssignmentValue(2.4, WorkQty2))
      expectedResult.Add(rMaterials.Name, New AssignmentValue(920 * volumeUnits))
    End Sub

    Public Sub TestProductivity()
      generateProductivityTestData()

      Dim resVol As New ResProperties("0.ОБЪЕМЫ", Nothing)
      resVol.Name = "Укладка плитки"
      resVol.StandardRate = 2000!

      Dim nc As New NormCalculator(np, New LocalNormReaders, logger, 1)
      nc.Calculate(volumeUnits, resVol, New List(Of TeamAssignment))

      checkCalcResult("План с производительностью", nc, expectedResult)
    End Sub

    ''' <summary>
    ''' Checked against the same expectations as TestProductivity, so the test passes only if
    ''' assigning the whole volume to one team leaves every resource total unchanged.
    ''' </summary>
    Public Sub TestTeam()
      generateProductivityTestData()

      'Создаем команду
      Dim resVol As New ResProperties("5.КОМАНДЫ", Nothing)
      resVol.Name = "Команда1"
      resVol.Code = "КОМ"
      Dim team As New ResourceTeam(np, resVol)

      Dim tm1 As New TeamMember(rWorker)
      tm1.Utilization = 0.5
      tm1.Quantity = 4
      team.AddMember(rWorker, tm1)

      Dim tm2 As New TeamMember(rWorker2)
      tm2.Utilization = 0.6
      tm2.Quantity = 4
      team.AddMember(rWorker2, tm2)

      np.AddTeam(team)

      'Используем команду
      Dim ltr As New List(Of TeamAssignment)
      ' Work 100 covers the whole 100 units of volume.
      Dim ta As New TeamAssignment(resVol, "УКЛ_КОМ")
      ta.Work = 100
      ltr.Add(ta)

      'Создаем вид работ, к которому будем обращаться
      Dim resWork As New ResProperties("0.ОБЪЕМЫ", Nothing)
      resWork.Name = "Укладка плитки"
      resWork.StandardRate = 2000!

      Dim nc As New NormCalculator(np, New LocalNormReaders, logger, 1)
      nc.Calculate(volumeUnits, resWork, ltr)

      checkCalcResult("План с командой ", nc, expectedResult)
    End Sub


    ''' <summary>
    ''' Each team does only part of the volume. The expectations are those of the single-pool
    ''' productivity scenario.
    ''' </summary>
    Public Sub TestTeam2()
      generateProductivityTestData()

      'Создаем команду1
      Dim resVol As New ResProperties("5.КОМАНДЫ", Nothing)
      resVol.Name = "Команда1"
      resVol.Code = "КОМ"
      Dim team1 As New ResourceTeam(np, resVol)

      Dim tm1 As New TeamMember(rWorker)
      tm1.Utilization = 0.5
      tm1.Quantity = 4
      team1.AddMember(rWorker, tm1)
      np.AddTeam(team1)

      'Создаем команду2
      Dim resVol2 As New ResProperties("5.КОМАНДЫ", Nothing)
      resVol2.Name = "Команда2"
      resVol2.Code = "КОМ2"
      Dim team2 As New ResourceTeam(np, resVol2)

      Dim tm2 As New TeamMember(rWorker2)
      tm2.Utilization = 0.6
      tm2.Quantity = 4
      team2.AddMember(rWorker2, tm2)

      np.AddTeam(team2)

      'Используем команду1 и команду2
      Dim ltr As New List(Of TeamAssignment)
      Dim ta1 As New TeamAssignment(resVol, "УКЛ_КОМ")
      ' Each team's share of the 100 units is in proportion to its worker's productivity in the
      ' pool norms: 1.0 / 2.8 ≈ 35.71 and 1.8 / 2.8 ≈ 64.29, which add up to 100.
      ta1.Work = volumeUnits / 2.8 * 1
      ltr.Add(ta1)
      Dim ta2 As New TeamAssignment(resVol2, "УКЛ_КОМ2")
      ta2.Work = volumeUnits / 2.8 * 1.8
      ltr.Add(ta2)

      'Создаем вид работ, к которому будем обращаться
      Dim resWork As New ResProperties("0.ОБЪЕМЫ", Nothing)
      resWork.Name = "Укладка плитки"
      resWork.StandardRate = 2000!

      Dim nc As New NormCalculator(np, New LocalNormReaders, logger, 1)
      nc.Calculate(volumeUnits, resWork, ltr)

      checkCalcResult("План с двумя командами ", nc, expectedResult)
    End Sub

    ''' <summary>
    ''' Relative comparison, with n as the expected value and m as the actual value.
    ''' </summary>
    Private Function approxEqual(n As Decimal, m As Decimal) As Boolean
      ' A zero expectation cannot serve as a divisor, so it needs an exact zero.
      If n = 0 Then Return m = 0

      ' For example, 88000 against 88000.5 gives a relative error of about 5.7e-6, which is below
      ' 1e-5 and counts as equal.
      Return Math.Abs(m / n - 1) < 0.00001D
    End Function
  End Class


  ''' <summary>
  ''' Round trip of the norm pool through XMLNormPool: load from one resource, save, and compare
  ''' with another resource.
  ''' </summary>
  Private Class PoolStorage

    Public Shared Sub Test(logger As CalcLogger)
      Dim rdr As New Xml.XmlDocument
      rdr.LoadXml(My.Resources.Tests.SourcePoolXML)

      ' Load1 reads the parsed document. Messages about the input go to the same logger.
      Dim np As NormPool = XMLNormPool.Load1(rdr, logger)

      Dim wr As New Xml.XmlDocument
      XMLNormPool.Save(np, wr)

      ' Plain string equality of the whole saved document, so any difference in attribute order,
      ' whitespace or formatting fails. On failure the full output is logged for comparison.
      If wr.OuterXml = My.Resources.Tests.ResultPoolXML Then
        logger.Log("Загрузка/сохранение справочника - тест пройден", -1, GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
      Else
        logger.Log("Загрузка/сохранение справочника - тест не пройден:" & vbNewLine &
                          wr.OuterXml, -1, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
      End If
    End Sub
  End Class
End Class
End Namespace
