Imports GrapeCity.Win.MultiRow
Imports Xunit

''' <summary>
''' 小売別商品登録 (M20100) entered on its form: a style ticked in the list, the stores chosen in C10110, a row per
''' store whose only 品別番号 is chosen on its own and fills 百貨店商品コード and the 取引条件 list, and 確定.
''' </summary>
<Collection("WinForms")>
Public Class M20100EntryTest

    Private Shared Function Find(Of T As Control)(ByVal poForm As Form, ByVal psName As String) As T
        Return DirectCast(poForm.Controls.Find(psName, True)(0), T)
    End Function

    ''' <summary>C10110 opened by 店舗選択: all stores ticked and confirmed</summary>
    Private Shared Sub ChooseAllStores(ByVal sender As Object, ByVal e As EventArgs)
        For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If oForm.Modal AndAlso TypeOf oForm Is OBDATEC.GV.C10110.frmMain Then
                Find(Of Button)(oForm, "Btn_ZentenOn").PerformClick()
                Find(Of Button)(oForm, "Btn_TenpoSelectDecision").PerformClick()
            End If
        Next
    End Sub

    ''' <summary>The form shown (unless it already is), the retailer's style of group 000001 searched and ticked, and every store chosen in C10110.</summary>
    Private Shared Sub ShowWithAllStores(ByVal poForm As Form)
        If Not poForm.Visible Then poForm.Show()
        Find(Of ComboBox)(poForm, "Cmb_Depart").SelectedValue = ProfileBusTest.DEPT
        Find(Of TextBox)(poForm, "Txt_Group").Text = "000001"
        Find(Of Button)(poForm, "Btn_Search").PerformClick()

        ' 対象 ticked with a click on the box (Mono's grid toggles the cell in OnCellContentClick)
        Dim oCatalog As GcMultiRow = Find(Of GcMultiRow)(poForm, "Tbl_Catalog")
        oCatalog.CurrentCell = oCatalog.Rows(0).Cells("Mrt_Check")
        Dim oInner As DataGridView = oCatalog.Controls.OfType(Of DataGridView)().First()
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oInner, {New DataGridViewCellEventArgs(oInner.CurrentCell.ColumnIndex, 0)})
        AddHandler Application.Idle, AddressOf ChooseAllStores
        Try
            Find(Of Button)(poForm, "Btn_TenpoSelect").PerformClick()
        Finally
            RemoveHandler Application.Idle, AddressOf ChooseAllStores
        End Try
    End Sub

    <Fact>
    Public Sub TickedStyleIsRegisteredForTheChosenStores()
        ProfileBusTest.PsSeed()
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名) VALUES (?, '01', '丸越')", ProfileBusTest.DEPT)
        TestDb.Execute("INSERT INTO 百貨店商品コードマスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 百貨店商品コード名称, 税区分) SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 'A01', 'ブラウス', '1' FROM 品別番号マスタ")
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価算出区分, 原価率) SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 'T1', '買取', '01', '01', '1', 0 FROM 品別番号マスタ")
        Using oForm As New OBDATEC.GV.M20100.frmMain
            ShowWithAllStores(oForm)

            Dim oProfile As GcMultiRow = Find(Of GcMultiRow)(oForm, "Tbl_Profile")
            Assert.Equal(2, oProfile.Rows.Count)
            For Each oRow As Row In oProfile.Rows
                Assert.Equal("A01", oRow.Cells("Mrc_Hsyohin").Value)
                oRow.Cells("Mrt_Yukobi").Value = "2026/04/01"
                oRow.Cells("Mrc_Trjk").Value = "T1"
                oRow.Cells("Mrt_Genka").Value = 600
                oRow.Cells("Mrc_Select").Value = True
            Next

            M20110EntryTest.DecideAndSeeItDone(oForm)
        End Using

        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店商品コード, 取引条件コード, 仕入区分, 店別原単価税抜 FROM 商品マスタ_プロファイル ORDER BY 百貨店店舗ＧＬＮ")
        Assert.Equal(2, oRows.Rows.Count)
        Assert.Equal({"A01", "T1", "01"}, {oRows.Rows(1)(0), oRows.Rows(1)(1), oRows.Rows(1)(2)})
        Assert.Equal(600D, CDec(oRows.Rows(0)(3)))
    End Sub

    ''' <summary>
    ''' Three stores with two 品別番号, 百貨店商品コード and 取引条件 each: one 一括入力 fills every row, the header box
    ''' ticks every row, and 確定 registers only the rows still ticked.
    ''' </summary>
    <Fact>
    Public Sub BulkInputFillsEveryStoreAndOnlyTickedRowsAreRegistered()
        Const TEN3 As String = "4900000000103"
        ProfileBusTest.PsSeed()
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名) VALUES (?, '01', '丸越')", ProfileBusTest.DEPT)
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗名) VALUES (?, ?, '103', '別館')", ProfileBusTest.DEPT, TEN3)
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, ?, '11', '婦人服')", ProfileBusTest.DEPT, TEN3)
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, '12', '紳士服' FROM 品別番号マスタ")
        TestDb.Execute("INSERT INTO 百貨店商品コードマスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 百貨店商品コード名称, 税区分) SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, C, 'シャツ', '1' FROM 品別番号マスタ, (SELECT 'A01' AS C UNION SELECT 'A02')")
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価算出区分, 原価率) SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, C, '買取', '01', '01', '1', 0 FROM 品別番号マスタ, (SELECT 'T1' AS C UNION SELECT 'T2')")
        Using oForm As New OBDATEC.GV.M20100.frmMain
            ShowWithAllStores(oForm)

            ' the 一括入力 row above the store rows, its combos linked as a store row's are
            Dim oInputAll As GcMultiRow = Find(Of GcMultiRow)(oForm, "Tbl_InputAll")
            With oInputAll.Rows(0)
                .Cells("Mht_Yukobi").Value = "2026/04/01"
                .Cells("Mhc_Hinbetsu").Value = "12"
                .Cells("Mhc_Hsyohin").Value = "A02"
                .Cells("Mhc_Trjk").Value = "T2"
                .Cells("Mht_Genka").Value = 700
            End With
            Dim oInner As DataGridView = oInputAll.Controls.OfType(Of DataGridView)().First()
            GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oInner, {New DataGridViewCellEventArgs(oInner.Columns("Btn_SetAll").Index, 0)})
            GetType(DataGridView).GetMethod("OnColumnHeaderMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oInner, {New DataGridViewCellMouseEventArgs(oInner.Columns("Btn_SetAll").Index, -1, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})

            Dim oProfile As GcMultiRow = Find(Of GcMultiRow)(oForm, "Tbl_Profile")
            Assert.Equal(3, oProfile.Rows.Count)
            For Each oRow As Row In oProfile.Rows
                Assert.Equal({"2026/04/01", "12", "A02", "T2", "700", "True"}, {"Mrt_Yukobi", "Mrc_Hinbetsu", "Mrc_Hsyohin", "Mrc_Trjk", "Mrt_Genka", "Mrc_Select"}.Select(Function(c) Convert.ToString(oRow.Cells(c).Value)).ToArray())
            Next
            oProfile.Rows(1).Cells("Mrc_Select").Value = False

            Using oAnswerer As New MessageBoxAnswerer(oForm.Text, DialogResult.OK, DialogResult.OK), oPlain As New MessageBoxAnswerer(String.Empty)
                Find(Of Button)(oForm, "Btn_Decision").PerformClick()
                Assert.Empty(oPlain.Texts)
                Assert.Equal("rI1005：確定処理が終了しました。", oAnswerer.Texts.Last())
            End Using
        End Using

        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 取引条件コード, 店別原単価税抜 FROM 商品マスタ_プロファイル ORDER BY 百貨店店舗ＧＬＮ")
        Assert.Equal({ProfileBusTest.TEN1, TEN3}, oRows.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray())
        Assert.Equal({"12", "A02", "T2", "700"}, {CStr(oRows.Rows(1)(1)), CStr(oRows.Rows(1)(2)), CStr(oRows.Rows(1)(3)), CDec(oRows.Rows(1)(4)).ToString("0")})
    End Sub


    <Fact>
    Public Sub ARowWithoutItsHinbetsuIsRefusedAsRequired()
        ProfileBusTest.PsSeed()
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名) VALUES (?, '01', '丸越')", ProfileBusTest.DEPT)
        ' store 101 has two 品別番号, so its row has none until one is chosen
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, ?, '12', '紳士服')", ProfileBusTest.DEPT, ProfileBusTest.TEN1)
        Using oForm As New OBDATEC.GV.M20100.frmMain
            ShowWithAllStores(oForm)
            For Each oRow As Row In Find(Of GcMultiRow)(oForm, "Tbl_Profile").Rows
                oRow.Cells("Mrt_Yukobi").Value = "2026/04/01"
                oRow.Cells("Mrc_Select").Value = True
            Next

            Using oAnswerer As New MessageBoxAnswerer(oForm.Text), oPlain As New MessageBoxAnswerer(String.Empty)
                Find(Of Button)(oForm, "Btn_Decision").PerformClick()
                Assert.Empty(oAnswerer.Texts)
                Assert.StartsWith("rE1016：", Assert.Single(oPlain.Texts))
            End Using
        End Using
        Assert.Equal(0, TestDb.Query("SELECT 取引先型番 FROM 商品マスタ_プロファイル").Rows.Count)
    End Sub

    Private Declare Function XSetInputFocus Lib "libX11" (ByVal pDisplay As IntPtr, ByVal pWindow As IntPtr, ByVal piRevertTo As Integer, ByVal pTime As IntPtr) As Integer

    ''' <summary>
    ''' M20100 opened modal as the menu opens it, with the display's keyboard focus put on it (xdotool windowfocus, or
    ''' a click to focus), which X keeps there without a window manager when 店舗選択 opens above it: 確定 (Close, then
    ''' Dispose inside its own modal loop) closes 店舗選択, hands back the stores and leaves M20100 usable.
    ''' </summary>
    <Fact>
    Public Sub StoresComeBackWhileTheKeyboardFocusStaysOnTheOpeningScreen()
        ProfileBusTest.PsSeed()
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名) VALUES (?, '01', '丸越')", ProfileBusTest.DEPT)
        Using oForm As New OBDATEC.GV.M20100.frmMain
            Dim iRows As Integer = -1
            Dim bEnabled As Boolean = False
            Dim oFirstIdle As EventHandler = Nothing
            oFirstIdle = Sub()
                         RemoveHandler Application.Idle, oFirstIdle
                         ' on Mono's own connection to the display (RevertToPointerRoot once the form is gone)
                         Dim oX11 As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11")
                         XSetInputFocus(CType(oX11.GetField("DisplayHandle", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), IntPtr), oForm.Handle, 1, IntPtr.Zero)
                         ShowWithAllStores(oForm)
                         iRows = Find(Of GcMultiRow)(oForm, "Tbl_Profile").Rows.Count
                         bEnabled = oForm.Enabled
                         oForm.DialogResult = DialogResult.Cancel
                     End Sub
            AddHandler Application.Idle, oFirstIdle
            oForm.ShowDialog()
            Assert.Equal(2, iRows)
            Assert.True(bEnabled)
        End Using
    End Sub

End Class
