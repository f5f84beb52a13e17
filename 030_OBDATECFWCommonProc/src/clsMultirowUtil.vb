' Shared helpers for GrapeCity MultiRow grids. They read cell values with fallbacks for empty
' cells and run clsDtCheck over a grid's bound DataTable, putting focus on the failing cell. They
' also delete template cells and shift the remaining cells left, colour rows by the 入力状態区分 column,
' and preset combo cells that have two entries. The deletion routines share the Shared field
' ChangeWidth. Each cfDellColumn overload resets it to zero, PfDellCell adds every removed cell's
' width, and the overload then subtracts the total from Template.Width. So PfDellCell calls belong
' between the reset and the width update.
Imports GrapeCity.Win.MultiRow
Imports OBDATEC.FW.SystemInfo
Imports System.Collections.Generic


Public Class clsMultirowUtil


    ''' <summary>
    ''' Section codes read by PfDellCell through piSection: ROW (0) selects Template.Row cells and
    ''' HEAD (1) selects ColumnHeaders(0).
    ''' </summary>
    Public Enum menCellOption
        ROW
        HEAD
        FOOT
    End Enum

    ''' <summary>
    ''' Values 0, 1 and 2 are matched by the Select Case in CheckBindingSource to pick which
    ''' clsDtCheck table check runs.
    ''' </summary>
    Public Enum menIkkatuPrm
        Null
        OverZero
        BigSmall
    End Enum

    Public Structure tmp
        Public ItemNo As Integer
        Public item As String
    End Structure

    ''' <summary>
    ''' Running total of the widths removed by PfDellCell. Because it is Shared, one value serves
    ''' every grid and call, so each cfDellColumn overload zeroes it first.
    ''' </summary>
    Private Shared ChangeWidth As Integer
    Public Delegate Sub SetAttr(ByRef pdrTarget As Object)


    ''' <summary>
    ''' Returns 0 when the cell is empty or its text is not an Integer. For example "12" gives 12,
    ''' while "1.5" gives 0 because Integer.TryParse rejects the decimal point and writes 0.
    ''' </summary>
    Public Shared Function GetCellValToInt(ByVal poCell As Cell) As Integer

        Dim ReturnVal As Integer = 0

        If (IsCellValEmpty(poCell) = False) Then
            Integer.TryParse(poCell.Value.ToString(), ReturnVal)
        End If

        Return ReturnVal

    End Function

    ''' <summary>
    ''' Same pattern as GetCellValToInt: empty or unparsable text yields Decimal.Zero, since
    ''' TryParse writes zero when it fails.
    ''' </summary>
    Public Shared Function GetCellValToDecimal(ByVal poCell As Cell) As Decimal

        Dim ReturnVal As Decimal = Decimal.Zero

        If (IsCellValEmpty(poCell) = False) Then
            Decimal.TryParse(poCell.Value.ToString(), ReturnVal)
        End If

        Return ReturnVal

    End Function

    ''' <summary>
    ''' Empty cells give String.Empty, so callers never receive Nothing from this method.
    ''' </summary>
    Public Shared Function GetCellValToString(ByVal poCell As Cell) As String

        Dim ReturnVal As String = String.Empty

        If (IsCellValEmpty(poCell) = False) Then
            ReturnVal = poCell.Value.ToString()
        End If

        Return ReturnVal

    End Function

    ''' <summary>
    ''' The checks run in this order so that ToString is only called on a value that is neither
    ''' Nothing nor DBNull. Text of spaces only counts as not empty.
    ''' </summary>
    Public Shared Function IsCellValEmpty(ByVal poCell As Cell) As Boolean

        If (poCell Is Nothing) Then
            Return True
        ElseIf (poCell.Value Is Nothing) Then
            Return True
        ElseIf IsDBNull(poCell.Value) Then
            Return True
        ElseIf (String.IsNullOrEmpty(poCell.Value.ToString()) = True) Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' True only when the combo cell exists and has a DataSource. ChangeSelected depends on this
    ''' before it casts DataSource to DataTable.
    ''' </summary>
    Public Shared Function CheckCmbBox(ByVal poCmb As ComboBoxCell) As Boolean

        If (poCmb Is Nothing) Then
            Return False
        ElseIf (poCmb.DataSource Is Nothing) Then
            Return False
        Else
            Return True
        End If

    End Function


    ''' <summary>
    ''' Reports only the HitCheck flag that clsCommonUtil.C_ChangeEscapeChar sets through its ByRef
    ''' argument; the converted text it writes to NoCheckString is dropped. Empty cells return False
    ''' without the call.
    ''' </summary>
    Public Shared Function CheckSpecialString(ByVal poCell As Cell) As Boolean

        Dim EscapeString As String = String.Empty
        Dim NoCheckString As String = String.Empty
        Dim HitCheck As Boolean = False

        If (IsCellValEmpty(poCell) = True) Then
            Return False
        End If

        clsCommonUtil.C_ChangeEscapeChar(poCell.Value.ToString(), NoCheckString, HitCheck)

        Return HitCheck

    End Function


    ''' <summary>
    ''' Returns the Name of the first cell in Cells order that the cell overload flags. An empty
    ''' string means no cell was flagged.
    ''' </summary>
    Public Shared Function CheckSpecialString(ByVal poRow As Row) As String

        Dim ReturnVal As String = String.Empty

        For Each CurCell As Cell In poRow.Cells

            If (CheckSpecialString(CurCell) = True) Then
                Return CurCell.Name
            End If

        Next

        Return ReturnVal
    End Function


    ''' <summary>
    ''' Runs one whole-table clsDtCheck check chosen by piCheckType. On error it finds the grid row
    ''' bound to ErrRow and the cell whose DataField equals ErrCol's name, focuses that cell and
    ''' returns ErrMsg. If no displayed cell matches, ErrMsg is still returned and focus does not
    ''' move. A missing grid, a missing DataSource or no error gives an empty string.
    ''' </summary>
    Private Shared Function CheckBindingSource(ByVal poGrid As GcMultiRow, ByVal piCheckType As Integer) As String

        If (poGrid Is Nothing) Then
            Return String.Empty
        ElseIf (poGrid.DataSource Is Nothing) Then
            Return String.Empty
        End If

        Dim DtCheck As clsDtCheck = Nothing
        ' DataSource must itself be a DataTable; any other source type makes CType throw.
        Dim Dt As DataTable = CType(poGrid.DataSource, DataTable)

        DtCheck = New clsDtCheck()

        Select Case piCheckType
            Case 0
                DtCheck.CsCheckRowIsNull(Dt)
            Case 1
                DtCheck.CsCheckRowIsOverZero(Dt)
            Case 2
                DtCheck.CsCheckRowBigSmall(Dt)
        End Select
        If (DtCheck.IsInErr = False) Then
            Return String.Empty
        End If
        ' Rows without a bound item, such as the new-row placeholder, are skipped. Rows are
        ' matched by reference to the DataRow behind each DataRowView.
        For Each CurRow As Row In poGrid.Rows

            If (CurRow.DataBoundItem Is Nothing) Then
                Continue For
            End If

            If (CType(CurRow.DataBoundItem, System.Data.DataRowView).Row Is DtCheck.ErrRow) Then

                For Each CurCell As Cell In CurRow.Cells
                    If (CurCell.DataField = DtCheck.ErrCol.ColumnName) Then
                        poGrid.Focus()
                        poGrid.CurrentCell = CurCell
                        Return DtCheck.ErrMsg
                    End If
                Next
            End If

        Next

        Return DtCheck.ErrMsg

    End Function

    ''' <summary>
    ''' The menIkkatuPrm value passed here converts implicitly to the Integer piCheckType: Null is
    ''' 0, OverZero is 1 and BigSmall is 2.
    ''' </summary>
    Public Shared Function CheckNullBindingSource(ByVal poGrid As GcMultiRow) As String

        Return CheckBindingSource(poGrid, menIkkatuPrm.Null)

    End Function
    Public Shared Function CheckOverZeroBindingSource(ByVal poGrid As GcMultiRow) As String

        Return CheckBindingSource(poGrid, menIkkatuPrm.OverZero)

    End Function

    Public Shared Function CheckBigSmallBindingSource(ByVal poGrid As GcMultiRow) As String

        Return CheckBindingSource(poGrid, menIkkatuPrm.BigSmall)

    End Function


    ''' <summary>
    ''' Checks only the DataRow bound to poRow, using clsDtCheck.CsCheckRow against that row's own
    ''' table. The new-row placeholder, and any row that CheckPrms rejects, pass with an empty
    ''' string.
    ''' </summary>
    Public Shared Function CheckErrBindingSource(ByVal poRow As GrapeCity.Win.MultiRow.Row) As String

        Dim RowInfo As DataRowView = Nothing
        Dim DtCheck As clsDtCheck = Nothing
        Dim Grid As GcMultiRow = Nothing

        If (poRow.IsNewRow = True) Then
            Return String.Empty
        End If

        RowInfo = CheckPrms(poRow)
        If (RowInfo Is Nothing) Then
            Return String.Empty
        End If

        DtCheck = New clsDtCheck()
        DtCheck.CsCheckRow(RowInfo.Row.Table, RowInfo.Row)

        If (DtCheck.IsInErr = False) Then
            Return String.Empty
        End If

        Grid = poRow.GcMultiRow

        ' Unlike CheckBindingSource, the loop does not stop at the first match, so if several
        ' cells share the DataField, the last one becomes CurrentCell.
        For Each CurCell As Cell In poRow.Cells
            If (CurCell.DataField = DtCheck.ErrCol.ColumnName) Then
                Grid.Focus()
                Grid.CurrentCell = CurCell
            End If
        Next

        Return DtCheck.ErrMsg

    End Function

    ''' <summary>
    ''' Returns the bound DataRowView only when the row, its bound item, its owning grid and that
    ''' grid's DataSource all exist and the item is a DataRowView. Nothing tells the caller to skip
    ''' validation.
    ''' </summary>
    Private Shared Function CheckPrms(ByVal poRow As GrapeCity.Win.MultiRow.Row) As System.Data.DataRowView

        Dim DataInfo As System.Data.DataRowView = Nothing
        Dim Grid As GcMultiRow = Nothing

        If (poRow Is Nothing) Then
            Return Nothing
        ElseIf (poRow.DataBoundItem Is Nothing) Then
            Return Nothing
        End If

        Grid = poRow.GcMultiRow
        If (Grid Is Nothing) Then
            Return Nothing
        ElseIf (Grid.DataSource Is Nothing) Then
            Return Nothing
        End If

        DataInfo = TryCast(poRow.DataBoundItem, DataRowView)
        If (DataInfo Is Nothing) Then
            Return Nothing
        End If

        Return DataInfo

    End Function


    ''' <summary>
    ''' Deletes a header cell by name, then every row-template cell at the header's X position,
    ''' taking one per distinct Y so stacked cells go too. It then shifts later row cells left and
    ''' shrinks the template. Example: a header at X 100 with width 80, and row cells at X 100 on Y
    ''' 0 and Y 20. Both row cells are removed, a row cell at X 180 moves to 100, and a width of 500
    ''' becomes 420.
    ''' </summary>
    Public Shared Sub cfDellColumn(ByRef poGrid As GcMultiRow, ByVal psDellCellNm As String)

        Dim intTargetX As Integer = 0
        Dim iChangeWidth As Integer = 0
        Dim lstDellCellX As New List(Of Integer)
        Dim lstDeleCell As New List(Of Cell)
        Dim lstChangeLocX As New List(Of Integer)
        Dim Template As GrapeCity.Win.MultiRow.Template

        Template = poGrid.Template

        ' PfDellCell adds to ChangeWidth instead of setting it, so a stale total from an earlier
        ' call would shrink the template too far.
        ChangeWidth = 0

        '削除対象の場所を、消す
        intTargetX = poGrid.Template.ColumnHeaders(0).Cells(psDellCellNm).Location.X

        PfDellCell(poGrid, psDellCellNm, menCellOption.HEAD)

        ' The total is captured right after the header removal, so the final width change reflects
        ' the header cell's width only.
        iChangeWidth = ChangeWidth
        Template = poGrid.Template

        '消すべき列（合わせて消す）
        For Each TargetCell As Cell In Template.Row.Cells
            ' The list holds Y positions despite its name; a second cell at an already-seen X and
            ' Y is not collected.
            If (intTargetX = TargetCell.Location.X And lstDellCellX.Contains(TargetCell.Location.Y) = False) Then
                lstDellCellX.Add(TargetCell.Location.Y)
                lstDeleCell.Add(TargetCell)
            End If
        Next


        '消す
        For Each CurCell As Cell In lstDeleCell
            Template.Row.Cells.Remove(CurCell)
        Next


        '移動
        If (lstDeleCell.Count > 0) Then
            ' Only the first removed cell is passed, so cells at or right of it move left by that
            ' cell's Width.
            PsLocationUpdate(Template.Row.Cells, lstDeleCell.First)
        End If


        'サイズ変更
        Template.Width = Template.Width - iChangeWidth

        ' Assigning the edited template back applies the changes to the grid.
        poGrid.Template = Template

    End Sub

    ''' <summary>
    ''' ヘッダー部の１列を削除し、右につめる。Rowの列も同時に消す
    ''' </summary>
    ''' <param name="poGrid">GcMultirowオブジェクト</param>
    ''' <param name="psDellCellNm">消し込みたい列のセル名</param>
    ''' <param name="piSection">消したいセルの場所 0:Row 1：ヘッダー</param>
    ''' <remarks>psCellNmに連番を含んだセル名を指定する場合のため</remarks>
    Public Shared Sub cfDellColumn(ByRef poGrid As GcMultiRow, ByVal psDellCellNm As String, ByVal piSection As Integer)

        ' Only the one section chosen by piSection changes, and the template narrows by the
        ' removed cell's width.
        Dim Template As GrapeCity.Win.MultiRow.Template = Nothing

        ChangeWidth = 0

        '列の削除
        PfDellCell(poGrid, psDellCellNm, piSection)

        Template = poGrid.Template

        'サイズ変更
        Template.Width = Template.Width - ChangeWidth
        poGrid.Template = Template

    End Sub

    ''' <summary>
    ''' ヘッダー部の複数列を削除し、右につめる。Rowの列も同時に消す
    ''' </summary>
    ''' <param name="poGrid">GcMultirowオブジェクト</param>
    ''' <param name="psCellHeadList">削除する列のセル名List</param>
    ''' <param name="piSection">消したいセルの場所 0:Row 1：ヘッダー</param>
    ''' <remarks></remarks>
    Public Shared Sub cfDellColumn(ByRef poGrid As GcMultiRow, ByVal psCellHeadList As List(Of String), ByVal piSection As Integer)

        ' Widths from every name accumulate before the single width update. Each PfDellCell call
        ' has already shifted the remaining cells when the next name is looked up.
        ChangeWidth = 0

        '列の削除
        For Each tmpHead As String In psCellHeadList
            PfDellCell(poGrid, tmpHead, piSection)
        Next

        'サイズ変更
        poGrid.Template.Width = poGrid.Template.Width - ChangeWidth

    End Sub

    ''' <summary>
    ''' ヘッダー部の１列を削除し、右につめる。Rowの列も同時に消す
    ''' </summary>
    ''' <param name="poGrid">GcMultirowオブジェクト</param>
    ''' <param name="psCellHeadNm">消し込みたい列のセル名(ヘッダー)</param>
    ''' <param name="psCellRowNm">消し込みたい列のセル名(行)</param>
    ''' <remarks></remarks>
    Public Shared Sub cfDellColumn(ByRef poGrid As GcMultiRow, ByVal psCellHeadNm As String, ByVal psCellRowNm As String)

        ' The width is reduced before the row cell is deleted, so the row cell's width, added to
        ' ChangeWidth afterwards, is never subtracted.
        ChangeWidth = 0

        'ヘッダーの削除
        PfDellCell(poGrid, psCellHeadNm, menCellOption.HEAD)

        'サイズ変更
        poGrid.Template.Width = poGrid.Template.Width - ChangeWidth

        '行の削除
        PfDellCell(poGrid, psCellRowNm, menCellOption.ROW)

    End Sub

    ''' <summary>
    ''' ヘッダー部の複数列を削除し、右につめる。Rowの列も同時に消す
    ''' </summary>
    ''' <param name="poGrid">GcMultirowオブジェクト</param>
    ''' <param name="psCellHeadList">指定の列のセル名List(ヘッダー部)</param>
    ''' <param name="psCellRowList">指定の列のセル名List(行)</param>
    ''' <remarks></remarks>
    Public Shared Sub cfDellColumn(ByRef poGrid As GcMultiRow, ByVal psCellHeadList As List(Of String), ByVal psCellRowList As List(Of String))

        ' As in the single-name overload, only the header widths reach Template.Width, because the
        ' row deletions run after the update.
        ChangeWidth = 0

        'ヘッダーの削除
        For Each tmpHead As String In psCellHeadList
            PfDellCell(poGrid, tmpHead, menCellOption.HEAD)
        Next

        'サイズ変更
        poGrid.Template.Width = poGrid.Template.Width - ChangeWidth

        '行の削除
        For Each tmpRow As String In psCellRowList
            PfDellCell(poGrid, tmpRow, menCellOption.ROW)
        Next

    End Sub

    ''' <summary>
    ''' 入力状態区分に応じて変更
    ''' 　表示をソート時に入れ替える
    ''' 　 MultiRowのSortは、Grid全体をソートしてしまう為、表示をソート時に入れ替える用
    ''' </summary>
    ''' <param name="poGrid"></param>
    ''' <remarks>
    ''' -1:デフォルト色 0:更新 1:新規 2:非表示
    ''' </remarks>
    Public Shared Sub CsChangeStyle(ByRef poGrid As GcMultiRow)

        ' Each bound row's 入力状態区分 value picks the style: -1 default colour, 0 update colour, 1
        ' new-entry colour, 2 hidden. Nothing or DBNull leaves the row untouched. The bound table
        ' must have that column for the DataRowView lookup.
        Dim ChkVal As Object = Nothing
        Dim intTmp As Integer = 0

        If (poGrid Is Nothing) = True Then
            Return 'Exit関数になる
        End If

        '空行は不要な為、確認OK
        'ソート時かつ、Cellが削除されている場合シェーダーを取得できない為
        For Each Rows As GrapeCity.Win.MultiRow.Row In poGrid.Rows
            If Rows.DataBoundItem Is Nothing = True Then
                Continue For
            End If
            ChkVal = CType(Rows.DataBoundItem, System.Data.DataRowView)("入力状態区分")
            If (ChkVal Is Nothing OrElse IsDBNull(ChkVal) = True) Then
                Continue For
            End If
            ' A failed parse writes 0 into intTmp, so non-numeric text is styled like 0 with the
            ' update colour.
            Integer.TryParse(ChkVal.ToString(), intTmp)
            ' Other integers change nothing, and no branch sets Visible back to True, so a row
            ' hidden earlier stays hidden here.
            Select Case intTmp
                Case -1
                    Rows.BackColor = clsSystemConst.C_デフォルト色
                Case 2
                    Rows.Visible = False
                Case 1
                    Rows.BackColor = clsSystemConst.C_新規入力色
                Case 0
                    Rows.BackColor = clsSystemConst.C_更新色
            End Select
        Next Rows

    End Sub

    ''' <summary>
    ''' SetReadOnly
    ''' </summary>
    ''' <param name="poCell"></param>
    ''' <param name="IsReadOnly">True:ReadOnly False:入力可</param>
    ''' <remarks></remarks>
    Public Shared Sub CsSetReadOnly(ByVal poCell As GrapeCity.Win.MultiRow.Cell, ByVal IsReadOnly As Boolean)

        ' Leaving read-only mode assigns an empty Color, so the cell carries no background colour
        ' of its own.
        If (poCell Is Nothing) Then Exit Sub
        With poCell
            .ReadOnly = IsReadOnly
            If (IsReadOnly) Then
                .Style.BackColor = clsSystemConst.C_読み取り専用色
            Else
                .Style.BackColor = New Color()
            End If
        End With

    End Sub


    ''' <summary>
    ''' コンボボックス単一選択、未選択切り替え（選択されない）
    ''' </summary>
    ''' <param name="poCmb"></param>
    ''' <remarks></remarks>
    Public Shared Sub CsCmbSelectNini(ByRef poCmb As GrapeCity.Win.MultiRow.ComboBoxCell)

        ' Picks the first DataSource row through ChangeSelected, which acts only when there are
        ' exactly two rows.
        ChangeSelected(poCmb, 0)

    End Sub

    ''' <summary>
    ''' コンボボックス単一選択、選択状態切り替え（必ず選択される）
    ''' </summary>
    ''' <param name="poCmb"></param>
    ''' <remarks></remarks>
    Public Shared Sub CsCmbSelectHissu(ByRef poCmb As GrapeCity.Win.MultiRow.ComboBoxCell)

        ' Picks the second DataSource row through ChangeSelected, which acts only when there are
        ' exactly two rows.
        ChangeSelected(poCmb, 1)

    End Sub


    ''' <summary>
    ''' 新しい位置を入れる
    ''' </summary>
    ''' <param name="poCellList">セルリスト</param>
    ''' <param name="poBaseCell">位置の基準となるCell</param>
    ''' <remarks>Templateに基づいて位置を再設定する</remarks>
    Private Shared Sub PsLocationUpdate(ByVal poCellList As CellCollection, ByVal poBaseCell As Cell)

        '位置の更新
        For Each CurCell As Cell In poCellList

            ' A cell whose Left is at or right of the base cell's Left moves left by the base
            ' cell's Width and keeps its Top. Example: base at Left 100 with Width 80, a cell at
            ' 180 moves to 100, and one at 60 stays.
            If (CurCell.Left >= poBaseCell.Left) Then
                CurCell.Location = New Point(CurCell.Left - poBaseCell.Width, CurCell.Top)
            End If

        Next

    End Sub


    ''' <summary>
    ''' 列の削除
    ''' </summary>
    ''' <param name="poGrid">GcMultirowオブジェクト</param>
    ''' <param name="psCellNm">消し込みたい列のセル名(ヘッダー)</param>
    ''' <param name="piSection">消したいセルの場所 0:Row 1：ヘッダー</param>
    ''' <remarks></remarks>
    Public Shared Sub PfDellCell(ByRef poGrid As GcMultiRow, ByVal psCellNm As String, ByVal piSection As Integer)

        ' Removes the named cell from the Row section (piSection 0) or ColumnHeaders(0) (piSection
        ' 1). Any other piSection leaves CellList as Nothing, and the lookup then fails. Removal
        ' happens before the shift, so the target itself is not moved. Its width, still readable
        ' on the removed object, is added to ChangeWidth for the caller to apply.
        Dim poCellTarget As Cell = Nothing
        Dim objTemplate As GrapeCity.Win.MultiRow.Template = poGrid.Template
        Dim CellList As CellCollection = Nothing

        '対象（ヘッダー、行）を識別
        If piSection = menCellOption.ROW Then
            CellList = objTemplate.Row.Cells
        ElseIf piSection = menCellOption.HEAD Then
            CellList = objTemplate.ColumnHeaders(0).Cells
        End If

        '削除対象の列を探す
        poCellTarget = CellList(psCellNm)

        '列の削除
        CellList.Remove(poCellTarget)


        '位置の更新
        PsLocationUpdate(CellList, poCellTarget)

        '幅の更新
        ChangeWidth = ChangeWidth + poCellTarget.Width
        poGrid.Template = objTemplate

    End Sub


    ''' <summary>
    ''' コンボボックス単一選択、未選択/選択状態切り替え
    ''' </summary>
    ''' <param name="poCmb"></param>
    ''' <param name="pintSelectedIndex">インデックス</param>
    ''' <remarks></remarks>
    Private Shared Sub ChangeSelected(ByRef poCmb As GrapeCity.Win.MultiRow.ComboBoxCell, ByVal pintSelectedIndex As Integer)

        ' Sets Value from the ValueMember column of DataSource row pintSelectedIndex, but only
        ' when the table has exactly two rows. With three rows, for example, the value is left as
        ' it was.
        Dim dt As DataTable = Nothing
        Dim tInxdex As Integer = pintSelectedIndex + 1

        If CheckCmbBox(poCmb) = False Then
            Exit Sub
        End If
        dt = CType(poCmb.DataSource, DataTable)

        If dt.Rows.Count = 2 Then
            poCmb.Value = dt.AsEnumerable()(pintSelectedIndex)(poCmb.ValueMember)
        End If

    End Sub

    ''' <summary>
    ''' 伝票行数チェック処理
    ''' </summary>
    ''' <param name="pdtRow"></param>
    ''' <param name="psHSyohinCellNm"></param>
    ''' <param name="psTrjkCellNm"></param>
    ''' <param name="psGentankaCellNm"></param>
    ''' <param name="psBaitankaCellNm"></param>
    ''' <param name="psDenpyoKeisiki">伝票行数計算式(「W」で集計期間を表し、単価項目と列挙する)</param>
    ''' <param name="piDenpyoMaxCnt">伝票行数上限</param>
    ''' <returns>True：OK False:上限越え</returns>
    ''' <remarks></remarks>
    Public Shared Function IsOverDenpyoNum(ByVal pdtRow As GrapeCity.Win.MultiRow.Row _
                                         , ByVal psHSyohinCellNm As String _
                                         , ByVal psTrjkCellNm As String _
                                         , ByVal psGentankaCellNm As String _
                                         , ByVal psBaitankaCellNm As String _
                                         , ByVal psDenpyoKeisiki As String _
                                         , ByVal piDenpyoMaxCnt As Integer _
                                         ) As Boolean

        ' Copies the bound DataTable, appends a duplicate of the current row, and passes the copy
        ' to clsCommonUtil.IsOverDenpyoNum, whose result is returned as is. The grid's own data is
        ' not changed. The four cell names are looked up in the row template only to read their
        ' DataField names. The new-row placeholder returns False at once.
        Dim dtHacyu As DataTable = Nothing
        Dim drCurrent As DataRow = Nothing
        Dim drNewRow As DataRow = Nothing
        Dim intCounter As Integer = 0
        Dim cellHsyohin As Cell = Nothing
        Dim cellTrjk As Cell = Nothing
        Dim cellGentanka As Cell = Nothing
        Dim cellBaitanka As Cell = Nothing

        If (pdtRow.IsNewRow) Then
            Return False
        End If

        dtHacyu = CType(pdtRow.GcMultiRow.DataSource, DataTable).Copy()

        cellHsyohin = pdtRow.GcMultiRow.Template.Row.Cells(psHSyohinCellNm)
        cellTrjk = pdtRow.GcMultiRow.Template.Row.Cells(psTrjkCellNm)
        cellGentanka = pdtRow.GcMultiRow.Template.Row.Cells(psGentankaCellNm)
        cellBaitanka = pdtRow.GcMultiRow.Template.Row.Cells(psBaitankaCellNm)

        drCurrent = CType(pdtRow.DataBoundItem, System.Data.DataRowView).Row

        drNewRow = dtHacyu.NewRow()
        ' The copy is filled by column index, which works because Copy keeps the source table's
        ' column order.
        For intCounter = 0 To drCurrent.ItemArray.Count() - 1
            drNewRow(intCounter) = drCurrent(intCounter)
        Next
        dtHacyu.Rows.Add(drNewRow)

        Return clsCommonUtil.IsOverDenpyoNum(dtHacyu, cellHsyohin.DataField, cellTrjk.DataField _
                                           , cellGentanka.DataField, cellBaitanka.DataField _
                                           , psDenpyoKeisiki, piDenpyoMaxCnt, "D", "D")

    End Function

    ''' <summary>
    ''' 連行全てが同一項目かのチェックを行う
    ''' </summary>
    ''' <param name="poGrid">チェックしたいGcMultiRowオブジェクト</param>
    ''' <param name="psColumnName">チェックしたい列のカラム名</param>
    ''' <returns>戻り値:True    連行がすべてが同一でない場合
    '''       　戻り値:False  連行すべてが同一の値の場合</returns>
    ''' <remarks></remarks>
    Public Shared Function IsSameChkRows(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, _
                                         ByVal psColumnName As String) As Boolean
        ' Returns True at the first row whose cell text differs from the base text. The base is
        ' the first non-empty value, because strBaseVal is taken again while it is still empty.
        ' Example: "", "A", "A" gives False; "A", "", "A" gives True at the second row. A
        ' DataSource that is not set returns False.
        Dim obj As DataTable = Nothing
        Dim strBaseVal As String = String.Empty


        obj = CType(poGrid.DataSource, DataTable)
        If (obj Is Nothing) Then
            Return False
        End If

        ' The loop runs over the DataTable's row count but reads grid rows by the same index.
        For i As Integer = 0 To obj.Rows.Count - 1
            If strBaseVal = String.Empty Then
                strBaseVal = poGrid.Rows(i)(psColumnName).Value.ToString()
            End If
            If strBaseVal <> poGrid.Rows(i)(psColumnName).Value.ToString() Then
                Return True
            End If
        Next

        Return False

    End Function

End Class
