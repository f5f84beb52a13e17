Imports GrapeCity.Win.MultiRow
Imports Xunit

''' <summary>
''' The colour master grid of M30100 (its template tmpColor, linked from 019) on the MultiRow stand-in:
''' binding to the colour table, editing into it, and the row events the screen handles.
''' </summary>
<Collection("WinForms")>
Public Class ColorTemplateGridTest

    ''' <summary>The columns the screen's カラーマスタ table gives the template's DataFields.</summary>
    Private Shared Function NewColorTable() As DataTable
        Dim oTable As New DataTable("カラーマスタ")
        oTable.Columns.Add("選択", GetType(Boolean))
        oTable.Columns.Add("メーカーカラーコード", GetType(String))
        oTable.Columns.Add("カラー名称", GetType(String))
        oTable.Columns.Add("カラー名称半角カナ", GetType(String))
        oTable.Columns.Add("標準カラーコード", GetType(String))
        oTable.Rows.Add(False, "RED01", "赤", "ｱｶ", "10")
        oTable.Rows.Add(False, "BLU02", "青", "ｱｵ", "20")
        Return oTable
    End Function

    Private Shared Function NewGridOnForm(ByVal poForm As Form) As GcMultiRow
        Dim oGrid As New GcMultiRow With {.Dock = DockStyle.Fill}
        poForm.Controls.Add(oGrid)
        oGrid.Template = New tmpColor()
        poForm.Show()
        Return oGrid
    End Function

    <Fact>
    Public Sub BoundTemplateShowsTheTableRowsThenTheNewRow()
        Using oForm As New Form
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            Dim iAdded As Integer = 0
            AddHandler oGrid.RowsAdded, Sub(s, e) iAdded += e.RowCount
            Dim oTable As DataTable = NewColorTable()

            oGrid.DataSource = oTable

            Assert.Equal(3, oGrid.Rows.Count)
            Assert.True(iAdded >= 2)
            Assert.Equal("青", oGrid.Rows(1).Cells("Mrt_ColorName").Value)
            Assert.Equal("BLU02", oGrid.Rows(1)("Mrt_MColorCd").DisplayText)
            Assert.Same(oTable.Rows(1), DirectCast(oGrid.Rows(1).DataBoundItem, DataRowView).Row)
            Assert.Equal("2", oGrid.Rows(1).Cells("Mrl_No").DisplayText)
            Assert.True(oGrid.Rows(2).IsNewRow)
            Assert.Null(oGrid.Rows(2).DataBoundItem)
        End Using
    End Sub

    <Fact>
    Public Sub EditInTheGridReachesTheTableAndRaisesCellValueChanged()
        Using oForm As New Form
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            Dim oTable As DataTable = NewColorTable()
            oGrid.DataSource = oTable
            Dim lstChanged As New List(Of String)
            AddHandler oGrid.CellValueChanged, Sub(s, e) lstChanged.Add(e.RowIndex & ":" & e.CellName)

            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_ColorName")
            Assert.True(oGrid.BeginEdit(True))
            oGrid.EditingControl.Text = "朱"
            Assert.True(oGrid.EndEdit())
            oGrid.Rows(1).Cells("Mrt_HColorCd").Value = "21"

            Assert.Equal("朱", oTable.Rows(0)("カラー名称"))
            Assert.Equal("21", oTable.Rows(1)("標準カラーコード"))
            Assert.Equal({"0:Mrt_ColorName", "1:Mrt_HColorCd"}, lstChanged.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub RowValidatingCancelKeepsTheRowCurrentElseRowValidatedFollows()
        Using oForm As New Form
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            oGrid.DataSource = NewColorTable()
            Dim bCancel As Boolean = True
            Dim lstEvents As New List(Of String)
            AddHandler oGrid.RowValidating, Sub(s, e)
                                                lstEvents.Add("validating " & e.RowIndex)
                                                e.Cancel = bCancel
                                            End Sub
            AddHandler oGrid.RowValidated, Sub(s, e) lstEvents.Add("validated " & e.RowIndex)
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_ColorName")

            oGrid.CurrentCell = oGrid.Rows(1).Cells("Mrt_ColorName")
            Assert.Equal(0, oGrid.CurrentCell.RowIndex)

            bCancel = False
            oGrid.CurrentCell = oGrid.Rows(1).Cells("Mrt_ColorName")
            Assert.Equal(1, oGrid.CurrentCell.RowIndex)
            Assert.Equal({"validating 0", "validating 0", "validated 0"}, lstEvents.ToArray())
        End Using
    End Sub

    ''' <summary>As clsMultirowUtil.cfDellColumn does: a column's header and row cells are removed from the grid's
    ''' template, the cells on the right move left, and the template is assigned back.</summary>
    <Fact>
    Public Sub TemplateChangedAndAssignedBackRebuildsTheBoundGrid()
        Using oForm As New Form
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            Dim oTable As DataTable = NewColorTable()
            oGrid.DataSource = oTable
            Dim oTemplate As Template = oGrid.Template
            Dim oRemoved As Cell = oTemplate.Row.Cells("Mrt_ColorNHK")

            oTemplate.ColumnHeaders(0).Cells.Remove(oTemplate.ColumnHeaders(0).Cells("headerCell3"))
            oTemplate.Row.Cells.Remove(oRemoved)
            For Each oCell As Cell In oTemplate.Row.Cells
                If oCell.Left >= oRemoved.Left Then oCell.Location = New Point(oCell.Left - oRemoved.Width, oCell.Top)
            Next
            oTemplate.Width -= oRemoved.Width
            oGrid.Template = oTemplate

            Assert.False(oGrid.Rows(0).Cells.Contains("Mrt_ColorNHK"))
            Assert.Equal(5, oGrid.Rows(0).Cells.Count)
            Assert.Equal(429, oGrid.Rows(0).Cells("Mrt_HColorCd").Left)
            Assert.Equal("20", oGrid.Rows(1).Cells("Mrt_HColorCd").Value)
            Assert.Equal(2, oTable.Rows.Count)
            Assert.True(oGrid.Rows(2).IsNewRow)
        End Using
    End Sub

    ''' <summary>As B10110 and M20110 keep two grids in step: a ScrollRight of HorizontalScrollCount raises Scroll with
    ''' the distance moved, and HorizontalScrollToFirstPage goes back to the left edge.</summary>
    <Fact>
    Public Sub ScrollActionsMoveByHorizontalScrollCountAndRaiseScroll()
        Using oForm As New Form With {.Width = 300}
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            oGrid.DataSource = NewColorTable()
            Dim lstMoves As New List(Of Integer)
            AddHandler oGrid.Scroll, Sub(s, e)
                                         If e.ScrollOrientation = ScrollOrientation.HorizontalScroll Then lstMoves.Add(e.NewValue - e.OldValue)
                                     End Sub

            oGrid.HorizontalScrollCount = 100
            ScrollActions.ScrollRight.Execute(oGrid)
            ScrollActions.HorizontalScrollToFirstPage.Execute(oGrid)

            Assert.Equal({100, -100}, lstMoves.ToArray())
        End Using
    End Sub

    ''' <summary>The new row at the end: leaving it untouched adds nothing; typing into it raises RowsAdding once and,
    ''' on leaving the row, adds the row to the table and offers the next new row.</summary>
    <Fact>
    Public Sub NewRowBecomesATableRowOnlyWhenSomethingWasEntered()
        Using oForm As New Form
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            Dim oTable As DataTable = NewColorTable()
            oGrid.DataSource = oTable
            Dim iAdding As Integer = 0
            AddHandler oGrid.RowsAdding, Sub(s, e) iAdding += 1

            oGrid.CurrentCell = oGrid.Rows(2).Cells("Mrt_ColorName")
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_ColorName")
            Application.DoEvents()
            Assert.Equal(2, oTable.Rows.Count)
            Assert.Equal(3, oGrid.Rows.Count)

            oGrid.CurrentCell = oGrid.Rows(2).Cells("Mrt_ColorName")
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "緑"
            oGrid.EndEdit()
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_ColorName")
            Application.DoEvents()

            Assert.Equal(1, iAdding)
            Assert.Equal(3, oTable.Rows.Count)
            Assert.Equal("緑", oTable.Rows(2)("カラー名称"))
            Assert.Equal(4, oGrid.Rows.Count)
            Assert.True(oGrid.Rows(3).IsNewRow)
        End Using
    End Sub

    ''' <summary>As 確定 is clicked straight after typing into the new row: the grid losing focus ends the edit and
    ''' adds the row to the table before the button's handler reads it.</summary>
    <Fact>
    Public Sub LeavingTheGridAddsTheNewRowBeingEdited()
        Using oForm As New Form
            Dim oButton As New Button With {.Dock = DockStyle.Bottom}
            oForm.Controls.Add(oButton)
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            Dim oTable As DataTable = NewColorTable()
            oGrid.DataSource = oTable
            oGrid.Focus()

            oGrid.CurrentCell = oGrid.Rows(2).Cells("Mrt_ColorName")
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "緑"
            oButton.Focus()

            Assert.Equal(3, oTable.Rows.Count)
            Assert.Equal("緑", oTable.Rows(2)("カラー名称"))
        End Using
    End Sub

    ''' <summary>As M30100 rejects a new row with a message box (rE1017) when another row is clicked: after OK the
    ''' entered row stays current and the grid goes on working.</summary>
    <Fact>
    Public Sub RowRejectedWithAMessageBoxStaysCurrent()
        Using oForm As New Form, oAnswerer As New MessageBoxAnswerer("MultiRowTest")
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            Dim oTable As DataTable = NewColorTable()
            oGrid.DataSource = oTable
            AddHandler oGrid.RowValidating, Sub(s, e)
                                                If oGrid.Rows(e.RowIndex).Cells("Mrt_MColorCd").Value Is DBNull.Value Then
                                                    MessageBox.Show("rE1017", "MultiRowTest")
                                                    e.Cancel = True
                                                End If
                                            End Sub

            oGrid.CurrentCell = oGrid.Rows(2).Cells("Mrt_ColorName")
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "緑"
            oGrid.EndEdit()
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_ColorName")
            Application.DoEvents()

            Assert.Equal({"rE1017"}, oAnswerer.Texts.ToArray())
            Assert.Equal(2, oGrid.CurrentCell.RowIndex)
            Assert.Equal("緑", oGrid.Rows(2).Cells("Mrt_ColorName").Value)
        End Using
    End Sub

    ''' <summary>As 削除 hides the ticked rows (clsMultirowUtil.CsChangeStyle): the current row can be hidden too; the
    ''' current cell moves to the next visible row, and when none is left (a grid without a new row) the row is hidden all the same.</summary>
    <Fact>
    Public Sub TheCurrentRowCanBeHidden()
        Using oForm As New Form
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            Dim oTable As DataTable = NewColorTable()
            oGrid.AllowUserToAddRows = False
            oGrid.DataSource = oTable
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_ColorName")

            oGrid.Rows(0).Visible = False
            Assert.Equal(1, oGrid.CurrentCell.RowIndex)
            oGrid.Rows(1).Visible = False

            Assert.False(oGrid.Rows(0).Visible)
            Assert.False(oGrid.Rows(1).Visible)
            Assert.Equal(2, oTable.Rows.Count)
        End Using
    End Sub

    ''' <summary>As M20110 assigns a profile's 品別番号 again after its combo's Init has already selected it: the
    ''' assignment still raises CellValueChanged, through which the combo's observers fill 百貨店商品コード and 取引条件.</summary>
    <Fact>
    Public Sub AssigningABoundCellItsCurrentValueRaisesCellValueChanged()
        Using oForm As New Form
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            oGrid.DataSource = NewColorTable()
            Dim iChanged As Integer = 0
            AddHandler oGrid.CellValueChanged, Sub(s, e) iChanged += 1

            oGrid.Rows(0).Cells("Mrt_ColorName").Value = "赤"

            Assert.Equal(1, iChanged)
        End Using
    End Sub

    ''' <summary>As I10100 (CSV出力) and I20100 (確定) read the table right after a box is ticked, without leaving the row:
    ''' the tick is already in the table row, not only proposed in its edit.</summary>
    <Fact>
    Public Sub TickingACheckBoxPutsTheValueInTheTableRowAtOnce()
        Using oForm As New Form
            Dim oGrid As GcMultiRow = NewGridOnForm(oForm)
            Dim oTable As DataTable = NewColorTable()
            oGrid.DataSource = oTable
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrc_Sentaku")
            Dim oInner As DataGridView = oGrid.Controls.OfType(Of DataGridView)().First()

            ' a click on the box: Mono's cell only changes its editing value, then CellContentClick follows
            GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oInner, {New DataGridViewCellEventArgs(oInner.CurrentCell.ColumnIndex, 0)})

            Assert.Equal(1, oTable.Select("選択 = True").Length)
        End Using
    End Sub
End Class
