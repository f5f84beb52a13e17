Imports GrapeCity.Win.MultiRow
Imports Xunit

''' <summary>
''' 小売別商品修正 (M20110) on its form: a style's registered profiles listed with their lists and names after 選択,
''' a store's 百貨店商品コード and 原価 changed, and 確定.
''' </summary>
<Collection("WinForms")>
Public Class M20110EntryTest

    Private Shared Function Find(Of T As Control)(ByVal poForm As Form, ByVal psName As String) As T
        Return DirectCast(poForm.Controls.Find(psName, True)(0), T)
    End Function

    ''' <summary>The registered style's profiles at the retailer's stores, with codes H1 / H2 and 取引条件 T1 in their lists.</summary>
    Private Shared Sub SeedChosenStyle()
        ProfileBusTest.PsSeed()
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名) VALUES (?, '01', '丸越')", ProfileBusTest.DEPT)
        TestDb.Execute("INSERT INTO 百貨店商品コードマスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 百貨店商品コード名称, 税区分) SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 'H1', 'ブラウス', '1' FROM 品別番号マスタ UNION ALL SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 'H2', 'シャツ', '1' FROM 品別番号マスタ")
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価算出区分, 原価率) SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 'T1', '買取', '01', '01', '1', 0 FROM 品別番号マスタ")
        ProfileBusTest.PfRegister()
    End Sub

    ''' <summary>Shows the screen, searches group 000001 and chooses the style; returns the profile grid.</summary>
    Private Shared Function ChooseStyle(ByVal poForm As Form) As GcMultiRow
        poForm.Show()
        Find(Of ComboBox)(poForm, "Cmb_Depart").SelectedValue = ProfileBusTest.DEPT
        Find(Of TextBox)(poForm, "Txt_Group").Text = "000001"
        Find(Of Button)(poForm, "Btn_SearchCatalog").PerformClick()

        ' 選択 clicked on the style's row
        Dim oCatalog As GcMultiRow = Find(Of GcMultiRow)(poForm, "Tbl_Catalog")
        oCatalog.CurrentCell = oCatalog.Rows(0).Cells("Mrb_Sentaku")
        Dim oInner As DataGridView = oCatalog.Controls.OfType(Of DataGridView)().First()
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oInner, {New DataGridViewCellEventArgs(oInner.CurrentCell.ColumnIndex, 0)})
        Return Find(Of GcMultiRow)(poForm, "Tbl_Profile")
    End Function

    ''' <summary>確定 with OK to its question: asked rQ1001, answered rI1005, no other message (also for M20100's form)</summary>
    Friend Shared Sub DecideAndSeeItDone(ByVal poForm As Form)
        Using oAnswerer As New MessageBoxAnswerer(poForm.Text, DialogResult.OK, DialogResult.OK), oPlain As New MessageBoxAnswerer(String.Empty)
            Find(Of Button)(poForm, "Btn_Decision").PerformClick()
            Assert.Empty(oPlain.Texts)
            Assert.Equal({"rQ1001：確定処理を実行します。よろしいですか？", "rI1005：確定処理が終了しました。"}, oAnswerer.Texts.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ChosenStylesProfilesAreShownWithTheirListsAndAChangeIsSaved()
        SeedChosenStyle()
        Using oForm As New OBDATEC.GV.M20110.frmMain
            Dim oProfile As GcMultiRow = ChooseStyle(oForm)
            Assert.Equal(2, oProfile.Rows.Count)
            Dim oRow As Row = oProfile.Rows(0)
            Assert.Equal("101", oRow.Cells("Mrl_TenpoCd").Value)
            Assert.Equal(3, CType(CType(oRow.Cells("Mrc_Hsyohin"), ComboBoxCell).DataSource, DataTable).Rows.Count)
            Assert.Equal("01 買取", oRow.Cells("Mrt_SirKbn").Value)
            Assert.False(oRow.Cells("Mrt_Genka").ReadOnly)
            oRow.Cells("Mrc_Hsyohin").Value = "H2"
            oRow.Cells("Mrt_Genka").Value = 550

            DecideAndSeeItDone(oForm)
        End Using

        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店商品コード, 店別原単価税抜, 仕入区分 FROM 商品マスタ_プロファイル ORDER BY 百貨店店舗ＧＬＮ")
        Assert.Equal(2, oRows.Rows.Count)
        Assert.Equal({"H2", "H1"}, {oRows.Rows(0)(0), oRows.Rows(1)(0)})
        Assert.Equal({550D, 600D}, {CDec(oRows.Rows(0)(1)), CDec(oRows.Rows(1)(1))})
        Assert.Equal("01", oRows.Rows(0)(2))
    End Sub

    ''' <summary>
    ''' 原価 typed into a store row, the row left by a click on the other store row: both rows keep 仕入区分 (filled by the
    ''' 取引条件 list, in no data column), and 確定 saves the typed 原価.
    ''' </summary>
    <Fact>
    Public Sub CostTypedIntoAStoreRowIsSavedAfterTheRowIsLeft()
        SeedChosenStyle()
        Using oForm As New OBDATEC.GV.M20110.frmMain
            Dim oProfile As GcMultiRow = ChooseStyle(oForm)
            oProfile.Focus()
            ClickCell(oProfile, 0, "Mrt_Genka")
            oProfile.BeginEdit(True)
            oProfile.EditingControl.Text = "550"
            ClickCell(oProfile, 1, "Mrt_Genka")
            Assert.Equal({"01 買取", "01 買取"}, oProfile.Rows.Select(Function(r) Convert.ToString(r.Cells("Mrt_SirKbn").Value)).ToArray())

            DecideAndSeeItDone(oForm)
        End Using
        Assert.Equal({550D, 600D}, TestDb.Query("SELECT 店別原単価税抜 FROM 商品マスタ_プロファイル ORDER BY 百貨店店舗ＧＬＮ").Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0))).ToArray())
    End Sub

End Class
