Imports UltraXLS

''' <summary>
''' Settings live under CommonMisc.AppRegKey, which each test points at a fresh key and removes
''' afterwards.
''' </summary>
Public Class SettingsTests
    Implements IDisposable

    Private Const TestRoot As String = "Software\UltraXLS.Tests"
    Private ReadOnly _savedKey As String = CommonMisc.AppRegKey

    Public Sub New()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(TestRoot, False)
        CommonMisc.AppRegKey = $"HKEY_CURRENT_USER\{TestRoot}"
        My.Computer.Registry.SetValue(CommonMisc.AppRegKey, "Created", "1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CommonMisc.AppRegKey = _savedKey
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(TestRoot, False)
    End Sub

    <Fact>
    Public Sub ConnectionStringUsesWindowsLoginUntilAUserIsSet()
        CommonMisc.ConnectServer = "srv\SQLEXPRESS"
        CommonMisc.ConnectDb = "turbo"
        Dim csb As New SqlClient.SqlConnectionStringBuilder(CommonMisc.ConnectionStr)
        Assert.Equal("srv\SQLEXPRESS", csb.DataSource)
        Assert.Equal("turbo", csb.InitialCatalog)
        Assert.True(csb.IntegratedSecurity)
        Assert.True(csb.MultipleActiveResultSets)

        CommonMisc.ConnectUser = "sa"
        CommonMisc.ConnectPwd = "секрет"
        csb = New SqlClient.SqlConnectionStringBuilder(CommonMisc.ConnectionStr)
        Assert.False(csb.IntegratedSecurity)
        Assert.Equal("sa", csb.UserID)
        Assert.Equal("секрет", csb.Password)
        ' Stored encrypted, read back in plain text.
        Assert.NotEqual("секрет", My.Computer.Registry.GetValue(CommonMisc.AppRegKey, "ConnectPwd", ""))
    End Sub

    <Fact>
    Public Sub NoServerGivesNoConnectionAndFirstRunUntilStored()
        Assert.Null(CommonMisc.db)
        Assert.True(CommonMisc.IsFistRun)
        CommonMisc.IsFistRun = False
        Assert.False(CommonMisc.IsFistRun)
    End Sub

    <Fact>
    Public Sub ProxySettingsPersistAndGiveAProxyOnlyWhenOnWithAnAddress()
        Dim settings As New ProxySettings With {.IP = "proxy.local", .Port = 3128, .Login = "u"}
        Assert.Null(settings.GetProxy())

        settings.IsUseProxy = True
        Dim again As New ProxySettings
        Assert.True(again.IsUseProxy)
        Assert.Equal(3128, again.Port)
        Dim proxy = again.GetProxy()
        Assert.Equal(New Uri("http://proxy.local:3128/"), proxy.Address)
        Assert.Equal("u", CType(proxy.Credentials, Net.NetworkCredential).UserName)

        again.IP = ""
        Assert.Null(again.GetProxy())
    End Sub

End Class

Public Class LibraryRulesTests

    <Fact>
    Public Sub TotalOpenedSpansOpenPeriodsAndFailsWithoutOne()
        Periods.All.Clear()
        Assert.Throws(Of PeriodException)(Function() Periods.TotalOpened)
        Periods.All.AddRange({
            New Period With {.Start = #1/1/2024#, .Finish = #1/31/2024#},
            New Period With {.Start = #2/1/2024#, .Finish = #2/29/2024#, .Closed = True},
            New Period With {.Start = #3/1/2024#, .Finish = #3/31/2024#},
            New Period With {.Start = #4/1/2024#, .Finish = #4/30/2024#, .Closed = True}})
        Dim total = Periods.TotalOpened
        Assert.Equal(#1/1/2024#, total.Start)
        Assert.Equal(#3/31/2024#, total.Finish)

        For Each p In Periods.All
            p.Closed = True
        Next
        Assert.Throws(Of PeriodException)(Function() Periods.TotalOpened)
        Periods.All.Clear()
    End Sub

    <Fact>
    Public Sub FieldTypesBindByTheirMemberNamesAndMapToNetTypes()
        Dim types = FieldType.GetList()
        Dim value = GetType(FieldType).GetProperty(FieldType.GetValueStr)
        Dim display = GetType(FieldType).GetProperty(FieldType.GetDisplayStr)
        Assert.Equal({FieldTypeEnum.NvarcharMax, FieldTypeEnum.Nvarchar50, FieldTypeEnum.Int, FieldTypeEnum.Real, FieldTypeEnum.Bit, FieldTypeEnum.DateTime},
                     types.Select(Function(t) CStr(value.GetValue(t))).ToArray())
        Assert.Equal("Дата", display.GetValue(types.Last()))
        Assert.Equal(GetType(Integer), SqlType.GetNetType(FieldTypeEnum.Int))
        Assert.Equal(GetType(Date), SqlType.GetNetType(FieldTypeEnum.DateTime))
    End Sub

    <Fact>
    Public Sub SystemNamesAreRefusedUnlessTheTableTypeUsesThem()
        Assert.Contains("Code", AdminMisc.CheckTableSysField("CODE", False, False))
        Assert.Equal("", AdminMisc.CheckTableSysField("Code", True, False))
        Assert.Contains("DateTS", AdminMisc.CheckTableSysField("DateTS", True, False))
        Assert.Equal("", AdminMisc.CheckTableSysField("DateTS", False, True))
        Assert.Equal("", AdminMisc.CheckTableSysField("Amount", False, False))
    End Sub

    <Fact>
    Public Sub ViewNamesTakeOnlyLatinLettersDigitsAndDashes()
        Assert.True(AdminMisc.CheckEnName("Work_Plan-2"))
        Assert.False(AdminMisc.CheckEnName("План"))
        Assert.False(AdminMisc.CheckEnName("a b"))
        Assert.False(AdminMisc.CheckEnName(""))
        Assert.Equal("a_b_c__d_", CommonMisc.ReplaceForbiddenSymbols("a b.c[]d?"))
    End Sub

    <Fact>
    Public Sub NewViewGrantsAdminsEverythingAndUsersReading()
        Dim grants = SqlGrant.GetNewList()
        Dim admins = grants.Single(Function(g) g.Name = "Admins")
        Dim users = grants.Single(Function(g) g.Name = "Users")
        Assert.True(admins.IsRole AndAlso admins.IsSelect AndAlso admins.IsInsert AndAlso admins.IsUpdate AndAlso admins.IsDelete)
        Assert.True(users.IsRole AndAlso users.IsSelect)
        Assert.False(users.IsInsert OrElse users.IsUpdate OrElse users.IsDelete)
    End Sub

    <Fact>
    Public Sub WindowsTakeTheirLayoutTextsAndImagesFromResources()
        Using dialog As New ConnectErrorDialog, settings As New SettingsControl
            Assert.Equal("Нет соединения", dialog.Text)
            Assert.Equal(Windows.Forms.DockStyle.Fill, dialog.Controls(0).Dock)
            Assert.Equal(3, CType(dialog.Controls(0), Windows.Forms.TableLayoutPanel).ColumnCount)
        End Using
    End Sub

    <Fact>
    Public Sub TypedDataSetKeepsRowsThroughCopyAndXml()
        Dim ds As New XLS
        ds.xls_Period.Addxls_PeriodRow("Январь", #1/1/2024#, #1/31/2024#, False)
        Dim copy = CType(ds.Copy(), XLS)
        Assert.Equal("Январь", copy.xls_Period(0).LabelPeriod)

        Dim xml As New IO.StringWriter
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim back As New XLS
        back.ReadXml(New IO.StringReader(xml.ToString()))
        Assert.Equal(#1/31/2024#, back.xls_Period(0).DateEnd)
        Assert.Equal(6, back.Tables.Count)
    End Sub

End Class
