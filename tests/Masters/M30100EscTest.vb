Imports GrapeCity.Win.MultiRow
Imports Xunit

''' <summary>
''' M30100 カラーマスタ: a new row refused by the screen's RowValidating (rE1017) is discarded with Esc, as the
''' screens' messages tell ([Esc]キーを押して、明細行の追加・変更を破棄); the grid then moves to another row.
''' </summary>
<Collection("WinForms")>
Public Class M30100EscTest

    <Fact>
    Public Sub EscDiscardsTheRefusedNewRow()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("INSERT INTO カラーマスタ VALUES ('R01', '赤', 'ｱｶ', '10'), ('B02', '青', 'ｱｵ', '20')")
        Using oForm As New OBDATEC.GV.M30100.frmMain
            oForm.Show()
            Dim oGrid As GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_ColorList", True)(0), GcMultiRow)
            Dim oTable As DataTable = DirectCast(oGrid.DataSource, DataTable)
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text)
                oGrid.Focus()
                oGrid.CurrentCell = oGrid.Rows(2).Cells("Mrt_HColorCd")
                oGrid.BeginEdit(True)
                oGrid.EditingControl.Text = "30"
                oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_HColorCd")
                Application.DoEvents()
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

End Class
