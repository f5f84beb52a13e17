Imports OBDATEC.FW.SystemInfo
Imports Xunit

''' <summary>
''' clsAppConfig's tax rules read from システム設定 (区分 税率).
''' </summary>
Public Class TaxRateTests

    Public Sub New()
        TestDb.Fresh()
    End Sub

    <Fact>
    Public Sub RateAndListChangeFollowTheNewRateStartDate()
        TestDb.Execute("UPDATE システム設定 SET 内容 = ? WHERE 区分名称 = '税率' AND コード_値 = ?", "8", "現行税率")
        TestDb.Execute("UPDATE システム設定 SET 内容 = ? WHERE 区分名称 = '税率' AND コード_値 = ?", "10,8", "新税率")
        TestDb.Execute("UPDATE システム設定 SET 内容 = ? WHERE 区分名称 = '税率' AND コード_値 = ?", "2019/10/01", "新税率適用開始日")
        ' 038 passes the inspection date as text, 034 as a Date; the first rate of the list applies.
        Assert.Equal(8D, clsAppConfig.Get税率("2019/09/30"))
        Assert.Equal(10D, clsAppConfig.Get税率(New Date(2019, 10, 1)))
        Assert.True(clsAppConfig.DecisionTaxRateListChange("2019/09/30", "2019/10/01"))
        Assert.False(clsAppConfig.DecisionTaxRateListChange("2019/10/01", "2020/01/01"))
        Dim blnIsUseTaxRate As Boolean = False
        clsAppConfig.GetDBTaxCheckFlag(blnIsUseTaxRate)
        Assert.True(blnIsUseTaxRate)
    End Sub

    <Fact>
    Public Sub WithoutAStartDateTheCurrentRateAlwaysApplies()
        ' The shipped rows: 現行税率 10,8 and no new rate.
        Assert.Equal(10D, clsAppConfig.Get税率("2099/01/01"))
        Assert.False(clsAppConfig.DecisionTaxRateListChange("2000/01/01", "2099/01/01"))
    End Sub

End Class
