Imports UltraXLS

Public Class CommonRulesTests

    <Fact>
    Public Sub MonthSpanFollowsCalendarAndSnapsToFirstOfMonth()
        Dim span As New DateSpan(2, TimeIntervals.Month)
        Assert.Equal(59, span.TotalDays)
        Assert.Equal(2, CInt(span(TimeIntervals.Month)))
        Assert.Equal(New Date(2024, 3, 1), span.AddToDate(New Date(2024, 1, 15)))
        Assert.Equal(New Date(2024, 3, 1), span.AddToDate(New Date(2024, 1, 1)))
    End Sub

    <Fact>
    Public Sub WeekSpanRoundsDaysToWholeWeeks()
        Dim span As New DateSpan(TimeSpan.FromDays(10))
        Assert.Equal(1, span.TotalWeeks)
        Assert.Equal(New Date(2024, 1, 25), span.AddToDate(New Date(2024, 1, 15)))
    End Sub

    <Fact>
    Public Sub SqlTypeNamesIgnoreCaseAndFallBackToVarChar()
        Assert.Equal(SqlDbType.DateTime2, SqlType.GetSqlDbType("DateTime2"))
        Assert.Equal(GetType(Short), SqlType.GetNetType("tinyint"))
        Assert.Equal(SqlDbType.VarChar, SqlType.GetSqlDbType("varchar(50)"))
        Assert.Equal(GetType(String), SqlType.GetNetType("geography"))
    End Sub

    <Fact>
    Public Sub EncryptedTextDecryptsOnlyWithTheSameKey()
        Dim secret = New Simple3Des("key one").EncryptData("пароль 1")
        Assert.NotEqual("пароль 1", secret)
        Assert.Equal("пароль 1", New Simple3Des("key one").DecryptData(secret))
        Assert.NotEqual("пароль 1", New Simple3Des("key two").DecryptData(secret))
    End Sub

    <Fact>
    Public Sub SchemeNamesStayInAppSchema()
        Assert.Equal("[app].[T_V]", SchemeNames.GetViewName("T", "V"))
        Assert.Equal("[app].[T_V_GetOutlineCodeList]", SchemeNames.GetFunctionName("T", "V"))
        Assert.Equal("[app].[T_SelectMasterElem]", SchemeNames.GetMasterProcName("T"))
    End Sub

End Class
