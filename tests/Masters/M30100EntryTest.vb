Imports GrapeCity.Win.MultiRow
Imports Xunit

''' <summary>
''' Entry on the M30100 カラーマスタ screen's grid: a new row typed without its key and left for another row is
''' refused by the screen's own RowValidating (rE1017) and stays; with its key it joins the table, and the
''' loaded rows keep their locked maker codes after the grid takes the new row in.
''' </summary>
<Collection("WinForms")>
Public Class M30100EntryTest

    <Fact>
    Public Sub NewRowWithoutItsKeyIsRefusedThenAddedWithIt()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("INSERT INTO カラーマスタ VALUES ('R01', '赤', 'ｱｶ', '10'), ('B02', '青', 'ｱｵ', '20')")
        Using oForm As New OBDATEC.GV.M30100.frmMain
            oForm.Show()
            Dim oGrid As GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_ColorList", True)(0), GcMultiRow)
            Dim oTable As DataTable = DirectCast(oGrid.DataSource, DataTable)
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text)
                oGrid.CurrentCell = oGrid.Rows(2).Cells("Mrt_HColorCd")
                oGrid.BeginEdit(True)
                oGrid.EditingControl.Text = "30"
                oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_HColorCd")
                Application.DoEvents()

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

End Class
