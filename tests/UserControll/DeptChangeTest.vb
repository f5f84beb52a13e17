Imports GrapeCity.Win.MultiRow
Imports OBDATEC.UserControll
Imports Xunit

''' <summary>
''' Per-department captions and code lengths from 百貨店企業マスタ (clsDeptInfo, clsChangeGridByDept through
''' Cmb_Company.AddGrid), and the tax-rate list by date (Cmb_Zeiritu).
''' </summary>
<Collection("WinForms")>
Public Class DeptChangeTest

    <Fact>
    Public Sub CompanyChangeRenamesTheHeadersAndShowsTheSubCodeOnlyWhereUsed()
        TestDb.Fresh()
        ' One department with a 品別 caption, no sub-code caption, sub-code length 0 and store-out
        ' length 2; the other with both captions, sub-code length 5 and store-out length 0.
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 品別番号百貨店名, 百貨店商品補助コード百貨店名, 百貨店商品補助コード桁数, 店出場所コード桁数) VALUES ('4900000000001', '01', '丸越', '部門', '', 0, 2), ('4900000000002', '02', '高島', 'クラス', '枝番', 5, 0)")
        Using oForm As New Form
            Dim oTemplate As New Template
            Dim oHeader As New ColumnHeaderSection
            oHeader.Cells.Add(New HeaderCell With {.Name = "H_Code", .Value = "　販売場所/品別番号"})
            oHeader.Cells.Add(New HeaderCell With {.Name = "Head_SyouhinSub"})
            oTemplate.ColumnHeaders.Add(oHeader)
            oTemplate.Row.Cells.Add(New TextBoxCell With {.Name = "Mrt_HSyohinSub"})
            Dim oGrid As New GcMultiRow With {.Template = oTemplate}
            Dim oCompany As New Cmb_Company
            oForm.Controls.AddRange(New Control() {oCompany, oGrid})
            oForm.Show()
            Dim oChanger As New clsChangeGridByDept(oGrid)
            oChanger.HinCellNm = "H_Code"
            ' The $…$ part of the mask is replaced with the department's caption, so "$品別番号コード$"
            ' becomes the value of 品別番号百貨店名 (for example クラス).
            oChanger.HinMsk = "　販売場所/$品別番号コード$"
            oChanger.HsyoSubHeadCellNm = "Head_SyouhinSub"
            oChanger.HsyoSubRowCellNm = "Mrt_HSyohinSub"
            ' Registering the changer makes each selection in the company combo rewrite the grid's
            ' template.
            oCompany.AddGrid(oChanger)

            ' A sub-code length of 5 shows the sub-code cell with MaxLength 5 and gives its header
            ' the department's caption.
            oCompany.SelectedValue = "4900000000002"
            Assert.Equal("　販売場所/クラス", oGrid.Template.ColumnHeaders(0).Cells("H_Code").Value)
            Assert.Equal("枝番", oGrid.Template.ColumnHeaders(0).Cells("Head_SyouhinSub").Value)
            Assert.True(oGrid.Template.Row.Cells("Mrt_HSyohinSub").Visible)
            Assert.Equal(5, DirectCast(oGrid.Template.Row.Cells("Mrt_HSyohinSub"), TextBoxCell).MaxLength)

            ' Sub-code length 0 hides the cell again. Store-out entry is enabled only for the
            ' department whose store-out length is not 0.
            oCompany.SelectedValue = "4900000000001"
            Assert.Equal("　販売場所/部門", oGrid.Template.ColumnHeaders(0).Cells("H_Code").Value)
            Assert.False(oGrid.Template.Row.Cells("Mrt_HSyohinSub").Visible)
            Assert.True(oChanger.IsMisedashiEnabled("4900000000001"))
            Assert.False(oChanger.IsMisedashiEnabled("4900000000002"))

            ' A department without its own caption, and an unknown one, get the standard name.
            Dim oDept As New clsDeptInfo
            oDept.LoadDeptInfo()
            Assert.Equal("百貨店商品補助コード", oDept.GetHSyohinSub("4900000000001"))
            Assert.Equal("品別番号", oDept.GetHinbetsu("4999999999999"))
        End Using
    End Sub

    <Fact>
    Public Sub TaxRateListFollowsTheNewRateStartDate()
        TestDb.Fresh()
        ' Current rate 8, new rates "10,8", and a start date for the new rates.
        TestDb.Execute("UPDATE システム設定 SET 内容 = ? WHERE 区分名称 = '税率' AND コード_値 = '現行税率'", "8")
        TestDb.Execute("UPDATE システム設定 SET 内容 = ? WHERE 区分名称 = '税率' AND コード_値 = '新税率'", "10,8")
        TestDb.Execute("UPDATE システム設定 SET 内容 = ? WHERE 区分名称 = '税率' AND コード_値 = '新税率適用開始日'", "2019/10/01")
        Using oForm As New Form
            Dim oCmb As New Cmb_Zeiritu
            oForm.Controls.Add(oCmb)
            oForm.Show()

            ' The day before the start date lists only the current rate. From the start date both
            ' new rates are listed. The list always begins with an empty item.
            oCmb.SearchList("2019/09/30")
            Assert.Equal(New String() {"", "8"}, oCmb.Items.Cast(Of String).ToArray())
            oCmb.SearchList("2019/10/01")
            Assert.Equal(New String() {"", "10", "8"}, oCmb.Items.Cast(Of String).ToArray())
            ' Typing a listed rate selects it as the value.
            oCmb.Text = "10"
            Assert.Equal("10", oCmb.SelectedValue)
        End Using
    End Sub

End Class
