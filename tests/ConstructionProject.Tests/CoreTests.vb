Imports System.Text
Imports ConstructionProject
Imports ConstructionProject.ExcelDocument
Imports MSP = Microsoft.Office.Interop.MSProject

''' <summary>
''' Core rules of the add-in that need no server: the script splitter, the report period buckets,
''' the local settings store, the norm pool built from an ARPS estimate, its code page, the exchange form's field columns and the
''' estimate's measure optimizer.
''' </summary>
Public Class CoreTests

    <Fact>
    Public Sub ScriptSplitterGroupsQuotesAndDropsEscapes()
        Assert.Equal({"open", "C:\a b\p.mpp"}, ScriptedTest.SplitString("open ""C:\\a b\\p.mpp"""))
        Assert.Equal({"ab cd", "x"}, ScriptedTest.SplitString("a""b c""d   x "))
        Assert.Equal({"say", """hi"""}, ScriptedTest.SplitString("say \""hi\"""))
        Assert.Empty(ScriptedTest.SplitString("   "))
    End Sub

    <Fact>
    Public Sub ReportPeriodsAreClippedMonthsAndMondayWeeks()
        Dim months As New GanttPeriod(#1/20/2025#, #3/5/2025#, Nothing, Nothing)
        Assert.Equal({#1/20/2025#, #2/1/2025#, #3/1/2025#}, months.Items.Keys.ToArray())
        Assert.Equal(#1/31/2025 11:59:00 PM#, months.Items(#1/20/2025#))
        Assert.Equal(#3/5/2025 11:59:00 PM#, months.Items(#3/1/2025#))

        Assert.Equal(#1/26/2025#, GanttPeriod.BucketEnd(#1/22/2025#, MSP.PjTimescaleUnit.pjTimescaleWeeks))
        Assert.Equal(#1/26/2025#, GanttPeriod.BucketEnd(#1/26/2025#, MSP.PjTimescaleUnit.pjTimescaleWeeks))
        Assert.Equal(MSP.PjTimescaleUnit.pjTimescaleMonths, GanttPeriod.ToUnit("Quarter"))
    End Sub

    <Fact>
    Public Sub LocalSettingsStoreKeepsValuesAndChecksFieldSettings()
        Dim key = "HKEY_CURRENT_USER\Software\ConstructionProject.Tests\" & Guid.NewGuid().ToString("N")
        Dim store As New SettingsStore(key, False, New MSP.Application)
        Try
            store.SetItem("replaceSymbol", "#")
            store.SetItem("silentMode", "1")
            store.SetItem("cfWorkVolMeasure", "Text1")
            store.SetItem("cfPlan", "NoSuchField")

            Assert.Equal("#", New SettingsStore(key, False, Nothing).GetItem("replaceSymbol"))
            Assert.True(store.GetBool("silentMode"))
            Assert.True(store.GetBool("missing", True))
            Dim name As String = Nothing, id As Integer
            store.FillSettingValue("cfWorkVolMeasure", name, id)
            Assert.Equal("Text1", name)
            Assert.Equal(CInt(MSP.PjField.pjTaskText1), id)
            Assert.NotEqual("NoSuchField", store.GetItem("cfPlan"))
            Assert.Contains("NoSuchField", store.GetItem("cfPlan"))
        Finally
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(key.Substring("HKEY_CURRENT_USER\".Length), False)
        End Try
    End Sub

    ''' <summary>
    ''' One work position of 2 units with a worker (2 h per unit), an excavator (4 machine-hours
    ''' per unit, asked for as productivity) and sand (1 m3 at 3 per unit) while its material cost
    ''' is 4 per unit; a resource line before any position.
    ''' </summary>
    <Fact>
    Public Sub NormPoolFromEstimateHasRatesProductivityAndOtherMaterials()
        Dim path = IO.Path.GetTempFileName()
        Dim lines = {
            "30#Z-1#шт#Лишний#2#1#1#1#1",
            "20#1#E01-01#м3#Разработка грунта#0#10#5#0#4#0#0#0#3#1#0#0#0#0#0#0#0#0#0#0#1#2#0#0#0",
            "30#1-100#чел.-ч#Рабочий#0#2#10#10#10",
            "30#M-200#маш.-ч#Экскаватор#1#4#100#100#100",
            "30#C-300#м3#Песок#2#1#3#3#3"}
        IO.File.WriteAllLines(path, lines, Encoding.GetEncoding(Smeta.ARPS._CodePage))
        Dim errors As New TP_Smeta.ErrorLog
        Dim mdl As New Smeta.ARPS(path, Nothing)
        Dim pool As ResourceBudget.NormPool
        Try
            pool = New RBImport(errors).LoadNormPool(mdl, New List(Of Integer) From {1})
        Finally
            mdl.Close()
            IO.File.Delete(path)
        End Try

        Dim work = pool.GetCRByName("Разработка грунта")
        Assert.Equal(ResourceBudget.ResProperties.ResKind_Volume, work.Resource.Kind)
        Assert.Equal("E01-01", work.Code)
        Assert.Equal(2D, work.NormByCode("1-100").Rate)
        Assert.Equal(0.25D, work.NormByCode("M-200").Productivity)
        Assert.Equal(0D, work.NormByCode("M-200").Rate)
        Assert.Equal(1D, work.NormByCode("C-300").Rate)
        Assert.Equal(1D, work.NormByCode("ПРОЧ").Rate)
        Assert.Equal(ResourceBudget.ResProperties.ResKind_Machine, pool.GetCRByName("Экскаватор").Resource.Kind)
        Assert.Equal(5, pool.Resources.Count)
        Assert.Contains("Z-1", errors.ToString())
    End Sub

    ''' <summary>
    ''' A worker given the code of a role that a complex resource already has a norm for beside the
    ''' worker's own: that resource keeps the worker's norm, under its former code.
    ''' </summary>
    <Fact>
    Public Sub ResourceGivenARoleCodeKeepsItsNormWhereTheRoleHasOne()
        Dim pool As New ResourceBudget.NormPool
        Dim worker As New ResourceBudget.ResProperties("3.ТРУД", Nothing) With {.Name = "Бетонщик", .Code = "БЕЩ"}
        Dim role As New ResourceBudget.ResProperties("3.ТРУД", Nothing) With {.Name = "Рабочий", .Code = "РАБ"}
        Dim works As New ResourceBudget.ComplexResource(pool, New ResourceBudget.ResProperties("0.ОБЪЕМЫ", Nothing) With {.Name = "Бетонирование", .Code = "БЕТ"})
        works.AddNorm(worker, New ResourceBudget.SourceNorm(worker) With {.Rate = 2})
        works.AddNorm(role, New ResourceBudget.SourceNorm(role) With {.Rate = 3})
        pool.AddCR(works)

        pool.GetCRByName("Бетонщик").SetCode("РАБ")

        Assert.Equal(2, works.CountNorms())
        Assert.Equal(2D, works.NormByCode("БЕЩ").Rate)
        Assert.Equal(3D, works.NormByCode("РАБ").Rate)
    End Sub

    ''' <summary>A team refuses a second member of one resource and keeps one member of it.</summary>
    <Fact>
    Public Sub TeamRefusingASecondMemberOfOneResourceKeepsOne()
        Dim pool As New ResourceBudget.NormPool
        Dim worker As New ResourceBudget.ResProperties("3.ТРУД", Nothing) With {.Name = "Бетонщик", .Code = "БЕЩ"}
        Dim team As New ResourceBudget.ResourceTeam(pool, New ResourceBudget.ResProperties("5.КОМАНДЫ", Nothing) With {.Name = "Бригада", .Code = "БР"})
        team.AddMember(worker, New ResourceBudget.TeamMember(worker))

        Assert.ThrowsAny(Of Exception)(Sub() team.AddMember(worker, New ResourceBudget.TeamMember(worker)))

        Assert.Single(team.Members)
    End Sub

    ''' <summary>
    ''' An estimate saved in code page 1251 is read in it, also by the first reader made while the
    ''' shared code page was still 866.
    ''' </summary>
    <Fact>
    Public Sub EstimateIn1251IsReadInItsOwnCodePage()
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(path, {"1#АРПС#Prog#1.10",
            "20#1#E01-01#м3#Разработка грунта#0#10#5#0#4#0#0#0#3#1#0#0#0#0#0#0#0#0#0#0#1#2#0#0#0"}, Encoding.GetEncoding(1251))
        Smeta.ARPS._CodePage = 866
        Dim mdl As New Smeta.ARPS(path, Nothing)
        Dim names As New List(Of String)
        Try
            Assert.True(mdl.FindSmeta())
            Dim rec = mdl.ReadNext()
            While rec IsNot Nothing
                If TypeOf rec Is Smeta.ARPSScheme.Position Then names.Add(CType(rec, Smeta.ARPSScheme.Position).Name)
                rec = mdl.ReadNext()
            End While
        Finally
            mdl.Close()
            IO.File.Delete(path)
            Smeta.ARPS._CodePage = 866
        End Try

        Assert.Equal({"Разработка грунта"}, names)
    End Sub

    <Fact>
    Public Sub FieldColumnsFollowTaskRowsAndTakeTemplateFormulas()
        Dim app As New MSP.Application
        app.FileNew()
        ' The fields are checked against the host's field names; any host will do.
        If PPInterop.application Is Nothing Then PPInterop.application = New MSP.Application
        Dim t1 = app.ActiveProject.Tasks.Add("Фундамент")
        Dim t2 = app.ActiveProject.Tasks.Add("Стены")
        t1.Text1 = "A" : t1.Text2 = "S1"
        t2.Text1 = "B" : t2.Text2 = "S2"
        Dim schema As New ExchangeSchema
        schema.SyncCodeField = New FieldDesc("Text2", "Код", "String", "", "")
        schema.Fields = New List(Of FieldDesc) From {New FieldDesc("Text1", "Марка", "String", "", ""), New FieldDesc("Name", "Задача", "String", "", "")}
        Dim formulas As New Dictionary(Of String, Dictionary(Of String, String)) From {{"S2", New Dictionary(Of String, String) From {{"Text1", "=1+1"}}}}
        Dim part As New FieldsPart(New List(Of MSP.Task) From {t1, t2}, schema, formulas)
        part.Init()
        part.SetDetalisation(t1.UniqueID, 2)
        Dim sheet As New XSheet("TS")

        Dim hdr As New Coordinates(3, 1)
        part.InsertHeaderInto(sheet, hdr)
        Dim coors As New Coordinates(3, 2)
        part.InsertInto(sheet, coors)

        Assert.Equal("Марка", sheet.GetCell(1, 3).Value)
        Assert.Equal(4, hdr.x)
        Assert.Equal("A", sheet.GetCell(2, 3).Value)
        Assert.Equal("Фундамент", sheet.GetCell(2, 4).Value)
        Assert.Null(sheet.GetCell(3, 3).Value)
        Assert.Equal("B", sheet.GetCell(5, 3).Value)
        Assert.Equal("=1+1", sheet.GetCell(5, 3).Formula)
        Assert.True(String.IsNullOrEmpty(sheet.GetCell(2, 3).Formula))
        Assert.Equal(4, coors.x)
        Assert.Equal(6, coors.y)
    End Sub

    <Fact>
    Public Sub SmallVolumeInUpperCaseTonnesIsShownInKilograms()
        Dim coeff As Double = 1, measure As String = Nothing
        PPInterop.MeasureChecker.OptimizeMeasure(MSP.PjResourceTypes.pjResourceTypeMaterial, 0.005, 0.005, "Т", coeff, measure)
        Assert.Equal(1000, coeff)
        Assert.Equal("кг", measure)
    End Sub

    ''' <summary>
    ''' In a form with a row per resource, a task's first group resource goes on the task's row and
    ''' the next on a row of its own, as the time-scaled columns give them.
    ''' </summary>
    <Fact>
    Public Sub TaskColumnsGiveEachGroupResourceOfATaskItsOwnRow()
        Dim app As New MSP.Application
        app.FileNew()
        If PPInterop.application Is Nothing Then PPInterop.application = New MSP.Application
        Dim t = app.ActiveProject.Tasks.Add("Стены")
        Dim part As New TaskPart(New List(Of MSP.Task) From {t}, New FieldDesc("Text2", "Код", "String", "", "")) With {.IsMultiResource = True}
        Dim values = {"Бригада 1", "Бригада 2"}.Select(Function(n, i) New TaskUsagePartValues With {.TaskUid = t.UniqueID, .ResGroupName = "Бригады", .ResUid = i + 1, .ResName = n}).ToList()
        Dim sheet As New XSheet("TS")

        part.InsertInto(sheet, New Coordinates(1, 2), values)

        Assert.Equal({"Стены", "Бригада 1", "Бригада 2"}, {sheet.GetCell(2, 3).Value, sheet.GetCell(2, 4).Value, sheet.GetCell(3, 4)?.Value})
        Assert.Equal(1, sheet.GetCell(3, 4).Row.outlineLevel)
    End Sub
End Class
