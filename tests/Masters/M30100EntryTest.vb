Imports GrapeCity.Win.MultiRow
Imports Xunit

''' <summary>
''' Entry on the M30100 カラーマスタ screen's grid: a new row typed without its key and left for another row is
''' refused by the screen's own RowValidating (rE1017) and stays; with its key it joins the table, and the
''' loaded rows keep their locked maker codes after the grid takes the new row in. Or the refused row is
''' discarded with Esc, as the screens' messages tell ([Esc]キーを押して、明細行の追加・変更を破棄).
''' </summary>
<Collection("WinForms")>
Public Class M30100EntryTest

    <Fact>
    Public Sub NewRowWithoutItsKeyIsRefusedThenAddedWithIt()
        Using oForm As OBDATEC.GV.M30100.frmMain = OpenScreen()
            Dim oGrid As GcMultiRow = Grid(oForm)
            Dim oTable As DataTable = DirectCast(oGrid.DataSource, DataTable)
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text)
                LeaveKeylessNewRow(oGrid)

                Assert.Equal({"rE1017：誤った値が指定されています。"}, oAnswerer.Texts.ToArray())
                Assert.Equal(2, oGrid.CurrentCell.RowIndex)
                Assert.Equal(2, oTable.Rows.Count)

                oGrid.Rows(2).Cells("Mrt_MColorCd").Value = "G03"
                oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_HColorCd")
                Application.DoEvents()
            End Using

            Assert.Equal(3, oTable.Rows.Count)
            Assert.True(oGrid.Rows(3).IsNewRow)
            Assert.True(oGrid.Rows(0).Cells("Mrt_MColorCd").ReadOnly)
        End Using
    End Sub

    <Fact>
    Public Sub EscDiscardsTheRefusedNewRow()
        Using oForm As OBDATEC.GV.M30100.frmMain = OpenScreen()
            Dim oGrid As GcMultiRow = Grid(oForm)
            Dim oTable As DataTable = DirectCast(oGrid.DataSource, DataTable)
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text)
                oGrid.Focus()
                LeaveKeylessNewRow(oGrid)
                Assert.Single(oAnswerer.Texts)

                ' Esc as the message loop hands it to the focused grid
                Dim oFocused As Control = oGrid.Controls(0)
                Dim oMsg As Message = Message.Create(oFocused.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
                Assert.True(oFocused.PreProcessMessage(oMsg))
                oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_HColorCd")
                Application.DoEvents()
                Assert.Single(oAnswerer.Texts)
            End Using

            Assert.Equal(0, oGrid.CurrentCell.RowIndex)
            Assert.Equal(2, oTable.Rows.Count)
            Assert.True(oGrid.Rows(2).IsNewRow)
            Assert.Equal(DBNull.Value, oGrid.Rows(2).Cells("Mrt_HColorCd").Value)
        End Using
    End Sub

    ''' <summary>The screen on a database with a company and two colours.</summary>
    Private Shared Function OpenScreen() As OBDATEC.GV.M30100.frmMain
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("INSERT INTO カラーマスタ VALUES ('R01', '赤', 'ｱｶ', '10'), ('B02', '青', 'ｱｵ', '20')")
        Dim oForm As New OBDATEC.GV.M30100.frmMain
        oForm.Show()
        Return oForm
    End Function

    Private Shared Function Grid(ByVal poForm As Form) As GcMultiRow
        Return DirectCast(poForm.Controls.Find("Tbl_ColorList", True)(0), GcMultiRow)
    End Function

    ''' <summary>Types only 標準カラーコード into the new row and clicks the first row.</summary>
    Private Shared Sub LeaveKeylessNewRow(ByVal poGrid As GcMultiRow)
        poGrid.CurrentCell = poGrid.Rows(2).Cells("Mrt_HColorCd")
        poGrid.BeginEdit(True)
        poGrid.EditingControl.Text = "30"
        poGrid.CurrentCell = poGrid.Rows(0).Cells("Mrt_HColorCd")
        Application.DoEvents()
    End Sub

End Class
