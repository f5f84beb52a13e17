Imports GrapeCity.Win.MultiRow
Imports OBDATEC.FW.Observers
Imports OBDATEC.UserControll
Imports Xunit

''' <summary>
''' The chains the screens rest on, with the UserControll combos and cells over a fresh database:
''' company → stores → 品別 (form combos) and 品別 → 百貨店商品コード / 取引条件 → 仕入区分 / 原価入力区分 / 原価 (grid cells).
''' </summary>
<Collection("WinForms")>
Public Class MasterChainTest

    ''' <summary>Two companies with their stores, 品別 numbers, codes, trade conditions and the code lists.</summary>
    Private Shared Sub InsertMasters()
        TestDb.Fresh()
        ' Company 01 has stores 11 and 12. Store 11 has 品別 101 and 102; store 12 has only 101.
        ' Codes A01 and A02 exist for 11/101, but only A01 for 12/101. The conditions T1 (amount,
        ' rate 0) and T2 (rate, 62.5) exist only for 11/101.
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 品別番号百貨店名, 品別番号桁数, 百貨店商品補助コード桁数, 店出場所コード桁数) VALUES ('4900000000001', '01', '丸越', '部門', 3, 0, 2), ('4900000000002', '02', '高島', '', 4, 5, 0)")
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗名) VALUES ('4900000000001', '4900000000011', '11', '本店'), ('4900000000001', '4900000000012', '12', '支店'), ('4900000000002', '4900000000021', '21', '横浜店')")
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES ('4900000000001', '4900000000011', '101', '婦人服'), ('4900000000001', '4900000000011', '102', '紳士服'), ('4900000000001', '4900000000012', '101', '婦人服'), ('4900000000002', '4900000000021', '201', '雑貨')")
        TestDb.Execute("INSERT INTO 百貨店商品コードマスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 百貨店商品コード名称, 税区分) VALUES ('4900000000001', '4900000000011', '101', 'A01', 'ブラウス', '1'), ('4900000000001', '4900000000011', '101', 'A02', 'スカート', '1'), ('4900000000001', '4900000000012', '101', 'A01', 'ブラウス', '1')")
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価算出区分, 原価率) VALUES ('4900000000001', '4900000000011', '101', 'T1', '買取', '01', '01', '1', 0), ('4900000000001', '4900000000011', '101', 'T2', '委託', '02', '02', '2', 62.5)")
        ' The code lists' entries (their names are the seed's list 0: 16 仕入区分, 44 原価入力区分).
        TestDb.Execute("DELETE FROM コードリスト WHERE 区分 = 0 AND 番号 IN (16, 44)")
        TestDb.Execute("INSERT INTO コードリスト (区分, 番号, コード, 内容) VALUES (0, 16, '01', '買取'), (0, 16, '02', '委託'), (0, 44, '01', '確定額'), (0, 44, '02', '確定率')")
    End Sub

    ''' <summary>
    ''' Joins the displayed texts with "|". The combos' empty first item therefore shows as a
    ''' leading "|".
    ''' </summary>
    Private Shared Function Values(ByVal poCmb As ComboBox) As String
        Dim lst As New List(Of String)
        For Each loItem As Object In poCmb.Items
            lst.Add(poCmb.GetItemText(loItem))
        Next
        Return String.Join("|", lst)
    End Function

    <Fact>
    Public Sub CompanyFillsItsStoresAndAStoreItsHinbetsuAndAnotherCompanyReplacesThem()
        InsertMasters()
        Using oForm As New Form
            Dim oCompany As New Cmb_Company
            Dim oTenpo As New Cmb_Tenpo
            Dim oHinbetsu As New Cmb_Hinbetsu
            oForm.Controls.AddRange(New Control() {oCompany, oTenpo, oHinbetsu})
            oForm.Show()
            ' The chain is wired after the form is shown: company to stores, and store to 品別.
            oCompany.AddObserver(oTenpo)
            oTenpo.AddObserver(oHinbetsu)

            Assert.Equal("|01 丸越|02 高島", Values(oCompany))

            ' Each combo displays "code name" and keeps the GLN or number as its value.
            oCompany.SelectedValue = "4900000000001"
            Assert.Equal("01", oCompany.SelectedDeptCode)
            Assert.Equal("|11 本店|12 支店", Values(oTenpo))

            oTenpo.SelectedValue = "4900000000011"
            Assert.Equal("本店", oTenpo.SelectedTenpoMeisyo)
            Assert.Equal("|101 婦人服|102 紳士服", Values(oHinbetsu))
            oHinbetsu.SelectedValue = "102"
            Assert.Equal("紳士服", oHinbetsu.SelectedHinName)

            ' Another company: its stores, and no 品別 until a store is chosen.
            oCompany.SelectedValue = "4900000000002"
            Assert.Equal("|21 横浜店", Values(oTenpo))
            Assert.Equal(String.Empty, oTenpo.SelectedTenpoGLN)
            Assert.Equal(0, oHinbetsu.Items.Count)

            ' Back to no company: the chain is emptied.
            oCompany.SelectedIndex = 0
            Assert.Equal(0, oTenpo.Items.Count)
        End Using
    End Sub

    ''' <summary>A profile row as 049/050 build it: 品別 → 百貨店商品コード and 取引条件 → 仕入区分, 原価入力区分, 原価.</summary>
    Private Shared Function NewProfileGrid(ByVal poForm As Form) As GcMultiRow
        Dim oTemplate As New Template
        oTemplate.Row.Cells.Add(New Tcl_Cmb_Hinbetsu With {.Name = "Mrc_Hinbetsu"})
        oTemplate.Row.Cells.Add(New Tcl_Cmb_HSyohin With {.Name = "Mrc_Hsyohin"})
        oTemplate.Row.Cells.Add(New Tcl_Cmb_Trjk With {.Name = "Mrc_Trjk"})
        oTemplate.Row.Cells.Add(New Tcl_Txt_SirKbn With {.Name = "Mrt_SirKbn"})
        oTemplate.Row.Cells.Add(New Tcl_Txt_GenkaInputKbn With {.Name = "Mrt_GenkaInputKbn"})
        oTemplate.Row.Cells.Add(New Tcl_Txt_Genka With {.Name = "Mrt_Genka"})
        ' AllowUserToAddRows is False, so the row added below is the only row and Rows(0) is
        ' always that row.
        Dim oGrid As New GcMultiRow With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False}
        poForm.Controls.Add(oGrid)
        oGrid.Template = oTemplate
        poForm.Show()
        oGrid.Rows.Add()
        ' The cells' chain reacts to value changes through this shared handler, so it is attached
        ' before any value is set.
        AddHandler oGrid.CellValueChanged, New EventHandler(Of CellEventArgs)(AddressOf clsTclCmbSubject.CsCellValueChanged)
        Dim oRow As Row = oGrid.Rows(0)
        Dim oHin As Tcl_Cmb_Hinbetsu = DirectCast(oRow.Cells("Mrc_Hinbetsu"), Tcl_Cmb_Hinbetsu)
        ' The 品別 cell is bound to company 01 and store 11, whose 品別 101 has both codes and both
        ' conditions.
        oHin.Init("4900000000001", "4900000000011")
        oHin.AddObserver(oRow.Cells("Mrc_Hsyohin"))
        oHin.AddObserver(oRow.Cells("Mrc_Trjk"))
        Dim oTrjk As Tcl_Cmb_Trjk = DirectCast(oRow.Cells("Mrc_Trjk"), Tcl_Cmb_Trjk)
        oTrjk.AddObserver(oRow.Cells("Mrt_SirKbn"))
        oTrjk.AddObserver(oRow.Cells("Mrt_GenkaInputKbn"))
        oTrjk.AddObserver(oRow.Cells("Mrt_Genka"))
        Return oGrid
    End Function

    <Fact>
    Public Sub HinbetsuCellListsItsCodesAndConditionsAndAConditionGivesItsKindsAndCost()
        InsertMasters()
        Using oForm As New Form
            Dim oRow As Row = NewProfileGrid(oForm).Rows(0)
            Dim oHsyohin As Tcl_Cmb_HSyohin = DirectCast(oRow.Cells("Mrc_Hsyohin"), Tcl_Cmb_HSyohin)
            Dim oTrjk As Tcl_Cmb_Trjk = DirectCast(oRow.Cells("Mrc_Trjk"), Tcl_Cmb_Trjk)

            ' Choosing 101 fills both the code list and the condition list. B01 exists nowhere, so
            ' it is not listed.
            oRow.Cells("Mrc_Hinbetsu").Value = "101"
            Assert.True(oHsyohin.IsInValueMember("A02"))
            Assert.False(oHsyohin.IsInValueMember("B01"))
            Assert.True(oTrjk.IsInValueMember("T2"))

            ' A rate condition: its kinds are shown and the cost is the rate, read-only.
            oRow.Cells("Mrc_Trjk").Value = "T2"
            Assert.Equal("02 委託", oRow.Cells("Mrt_SirKbn").Value)
            Assert.Equal("02 確定率", oRow.Cells("Mrt_GenkaInputKbn").Value)
            Assert.Equal(62.5D, Convert.ToDecimal(oRow.Cells("Mrt_Genka").Value))
            Assert.True(oRow.Cells("Mrt_Genka").ReadOnly)
            Assert.Equal("2", oTrjk.SelectedGenkaSansyutsuKbn)

            ' An amount condition: the cost is typed by hand.
            oRow.Cells("Mrc_Trjk").Value = "T1"
            Assert.Equal("01 確定額", oRow.Cells("Mrt_GenkaInputKbn").Value)
            Assert.False(oRow.Cells("Mrt_Genka").ReadOnly)

            ' Another 品別 without conditions: the condition list is empty again.
            oRow.Cells("Mrc_Hinbetsu").Value = "102"
            Assert.False(oTrjk.IsInValueMember("T1"))
        End Using
    End Sub

    <Fact>
    Public Sub SeveralStoresListOnlyTheCodesEveryStoreHas()
        InsertMasters()
        Dim oCell As New Tcl_Cmb_HSyohin
        ' Stores are given comma-separated. A01 exists for both stores under 101 and is listed;
        ' A02 exists only for store 11 and is not.
        oCell.Init("4900000000001", "4900000000011,4900000000012", "101")
        Assert.True(oCell.IsInValueMember("A01"))
        Assert.False(oCell.IsInValueMember("A02"))
    End Sub

End Class
