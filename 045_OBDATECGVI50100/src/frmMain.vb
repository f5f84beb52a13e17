' Looks up store inventory history for chosen stores. Search reads the filter controls into a
' model, validates it with a check bus, and runs a search bus that fills the model's list. The
' list is then shown in a MultiRow grid whose template gains one header cell and one data cell per
' selected store. CSV output reuses the stored model with the grid's current data instead of
' rereading the controls. A department change reloads the item-category heading, resets the grid,
' refills both filter lists and proposes the latest stock date.
Imports OBDATEC.FW.Observers
Imports OBDATEC.UserControll
Imports OBDATEC.GV.C10130

Imports OBDATEC.FW.SystemInfo
Imports System.Data.OleDb
Imports OBDATEC.FW.frmBase

''' <summary>店頭在庫照会</summary>
''' <remarks></remarks>
Public Class frmMain

#Region "インスタンス"

    ''' <summary>
    ''' Model last built by PfGetMainModel, from a search or a store-list validation; the CSV
    ''' handler reads it back.
    ''' </summary>
    Private _oModel As clsMainModel
#End Region

#Region "メンバー変数"

    ''' <summary>
    ''' Item-category heading for the current department, written into the grid header whenever a
    ''' template is built.
    ''' </summary>
    Private mHinbanName As String = String.Empty
    ''' <summary>
    ''' Department GLN last handled, so reselecting the same department skips the reload.
    ''' </summary>
    Private sCompany As String = String.Empty
#End Region

#Region "プライベートメソッド"

#Region "ロジックコントローラー生成"
    ''' <summary>クラス初期化</summary>
    ''' <remarks></remarks>
    Private Function PfGetMainModel(ByVal pInitList As Boolean) As clsMainModel
        Dim oResult As New clsMainModel
        ' True reads every filter fresh from the controls; False reuses the stored model, or an
        ' empty one if none exists yet.
        If pInitList Then
            With oResult
                .DeptGLN = Cmb_Kouri.SelectedDeptGLN
                .TenpoList = Uco_TenpoList.CfGetSelectedTenpo()
                .HinbetsuNo = Cmb_Hinbetsu.Text
                .Kataban = Txt_Kataban.Text
                .ZaikoYMD = Txt_ZaikoDate.Text
                .ShiireKbn = Cmb_Siirebun.Text
                ' 0 when Rdo_Tyobo is checked, otherwise 1.
                .SuuryoKbn = CInt(IIf(Rdo_Tyobo.Checked, 0, 1))
            End With
        ElseIf Me._oModel IsNot Nothing Then
            oResult = Me._oModel
        End If
        ' A fresh build leaves the list empty for the search bus to fill; a reuse takes whatever
        ' the grid currently shows.
        If pInitList Or Mrs_ZaikoList.DataSource Is Nothing Then
            oResult.ZaikoList = Nothing
        Else
            oResult.ZaikoList = CType(Mrs_ZaikoList.DataSource, dsDao.店頭在庫履歴DataTable)
        End If
        ' Kept so a later call with False returns this same instance.
        Me._oModel = oResult

        Return oResult

    End Function
#End Region

#Region "Mrs_ZaikoList"

    Private Sub PsSetupMrs_ZaikoList(pData As dsDao.店頭在庫履歴DataTable)
        '帳票デザイン作成
        Dim tmpZaikoRireki As GrapeCity.Win.MultiRow.Template = New tmpZaikoRireki
        ' A new template is built on every call, so store columns from an earlier search are
        ' dropped.
        tmpZaikoRireki.ColumnHeaders(0).Cells("ColumnHeaderCell1").Value = mHinbanName

        '検索された百貨店を動的に追加
        '項目見出し
        Dim cell As GrapeCity.Win.MultiRow.Cell = CType(tmpZaikoRireki.ColumnHeaders(0).Cells("HeadTenpoTitle").Clone, GrapeCity.Win.MultiRow.Cell)
        ' The hidden title cell is cloned to span all store headers; its width is multiplied after
        ' the loop.
        cell.Visible = True
        tmpZaikoRireki.ColumnHeaders(0).Cells.Add(cell)

        ' Each store advances by the title's original width; e.g. left 300, width 80, stores A and
        ' B put A at 300 and B at 380, and the title becomes 160 wide.
        Dim iPos = cell.Left
        Dim iWidth = cell.Width
        For Each strTenpoCode As String In Uco_TenpoList.CfGetSelectedTenpo()
            '百貨店名取得
            Dim cellTmp As GrapeCity.Win.MultiRow.Cell = CType(tmpZaikoRireki.ColumnHeaders(0).Cells("HeadTenpo").Clone, GrapeCity.Win.MultiRow.Cell)
            cellTmp.Name = "CELL_H_" + strTenpoCode
            ' The header text is the short store name from the first master row for this
            ' department and store code.
            cellTmp.Value = 百貨店情報マスタTableAdapter1.GetDataByDeptTen(Cmb_Kouri.SelectedValue.ToString, strTenpoCode).Rows(0)("百貨店店舗略称名")

            cellTmp.Visible = True
            ' Placed at the title's height so store headers sit under the title.
            cellTmp.Location = New Point(iPos, cell.Height)
            tmpZaikoRireki.ColumnHeaders(0).Cells.Add(cellTmp)

            '行
            Dim cellRESULT As GrapeCity.Win.MultiRow.Cell = CType(tmpZaikoRireki.Row.Cells("RowZaiko").Clone, GrapeCity.Win.MultiRow.Cell)
            cellRESULT.Name = "CELL_R_" & strTenpoCode
            ' Binds the cell to the data column named after the store code.
            cellRESULT.DataField = strTenpoCode
            cellRESULT.Visible = True
            cellRESULT.Location = New Point(iPos, 0)
            tmpZaikoRireki.Row.Cells.Add(cellRESULT)

            iPos += iWidth
        Next
        ' Zero selected stores give the title zero width.
        cell.Size = New Size(cell.Width * Uco_TenpoList.CfGetSelectedTenpo().Count, cell.Height)
        tmpZaikoRireki.Width += cell.Width
        Mrs_ZaikoList.Template = tmpZaikoRireki

        ' Bound after the template is set, so the new cells resolve their data fields.
        Mrs_ZaikoList.DataSource = pData

    End Sub

#End Region

#End Region

#Region "イベント"

#Region "フォームロード"
    ''' <summary>フォームロード</summary>
    ''' <remarks></remarks>
    Private Sub frmShiireInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Call setTitle("店頭在庫照会")
            Uco_TenpoList.CsSetHissu()
            ' The store list is registered as an observer of the department combo.
            CType(Me.Cmb_Kouri, clsCmbSubject).AddObserver(Uco_TenpoList)
        Catch ex As Exception
            Call Me.CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region

#Region "検索ボタンクリック"
    ''' <summary>検索ボタンクリック</summary>
    ''' <remarks></remarks>
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Try
            Call WriteBtnPushLog(sender, False)

            '入力クラスコントローラー
            Dim oFormModel = PfGetMainModel(True)
            ' Mode 1 here; the CSV handler passes 2 to the same classes.
            Dim oCheck As New clsCheckBus(oFormModel, 1)
            oCheck.CsActionBus()

            ' Any answer other than OK stops the search.
            If Me.CsShowModelMsg(oCheck.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            '検索クラスコントローラー
            Dim oSearch As New clsSearchBus(oFormModel, 1)

            oSearch.CsActionBus()

            ' The list was emptied by PfGetMainModel(True), so it is the search bus that fills it.
            Call PsSetupMrs_ZaikoList(oFormModel.ZaikoList)
            If oFormModel.ZaikoList.Rows.Count = 0 Then
                Call CsShowErrMessage("rE2016：該当データがありません。", String.Empty)
            End If

        Catch ex As Exception
            Call Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

#Region "CSV出力ボタンクリック"
    ''' <summary>CSV出力ボタンクリック</summary>
    ''' <remarks></remarks>
    Private Sub Btn_CsvOutput_Click(sender As Object, e As EventArgs) Handles Btn_CsvOutput.Click
        Try
            Dim oCheck As clsCheckBus = Nothing
            Call WriteBtnPushLog(sender, False)
            '入力チェック
            Dim oFormModel = PfGetMainModel(False)
            oCheck = New clsCheckBus(oFormModel, 2)
            oCheck.CsActionBus()

            '入力チェックエラー？
            If Me.CsShowModelMsg(oCheck.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            Dim oSearch As New clsSearchBus(oFormModel, 2)
            Dim oCsv As New clsCSVController
            ' The search bus is handed to the CSV controller without being run here.
            oCsv.CsSaveProc(oSearch)

        Catch ex As Exception
            Call Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

#Region "会理コンボボックスセレクトインデックス変更"
    ''' <summary>会理コンボボックスセレクトインデックス変更</summary>
    ''' <remarks></remarks>
    Private Sub Cmb_Dept_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Kouri.SelectedIndexChanged
        If sCompany <> Cmb_Kouri.SelectedDeptGLN Then
            sCompany = Cmb_Kouri.SelectedDeptGLN
            Dim oDeptInfo = New OBDATEC.UserControll.clsDeptInfo
            oDeptInfo.LoadDeptInfo()

            mHinbanName = oDeptInfo.GetHinbetsu(Cmb_Kouri.SelectedDeptGLN)

            Label1.Text = mHinbanName

            '帳票デザイン作成
            Dim tmpZaikoRireki As GrapeCity.Win.MultiRow.Template = New tmpZaikoRireki
            tmpZaikoRireki.ColumnHeaders(0).Cells("ColumnHeaderCell1").Value = mHinbanName

            ' A bare template plus no data clears the old store columns.
            Mrs_ZaikoList.Template = tmpZaikoRireki
            Mrs_ZaikoList.DataSource = Nothing
            ' Called directly to refill the filter lists for the new department.
            Uco_TenpoList_Validated(sender, e)


            Txt_ZaikoDate.Text = ""
            ' With no result the date box stays empty.
            Dim dblMaxDate As Object = zaikoDbAdapter.GetMaxZaikoDate(Cmb_Kouri.SelectedValue.ToString)
            If Not IsNothing(dblMaxDate) Then
                Txt_ZaikoDate.Text = dblMaxDate.ToString
            End If

        End If
    End Sub

    Private Sub Uco_TenpoList_Validated(sender As Object, e As EventArgs) Handles Uco_TenpoList.Validated
        Dim oFormModel As New clsMainModel
        ' Passing True also replaces the stored model with the current control values.
        oFormModel = PfGetMainModel(True)

        DsDao.店頭在庫履歴_品別.Clear()
        DsDao.店頭在庫履歴_仕入.Clear()
        店頭在庫履歴_品別TableAdapter1.Fill(DsDao.店頭在庫履歴_品別, oFormModel)
        ' More than one category means no default, so the selection is cleared for the user to
        ' choose.
        If DsDao.店頭在庫履歴_品別.Count > 1 Then
            Cmb_Hinbetsu.SelectedIndex = -1
            Cmb_Hinbetsu.Text = String.Empty
        End If

        店頭在庫履歴_仕入TableAdapter1.Fill(DsDao.店頭在庫履歴_仕入, oFormModel)
        If DsDao.店頭在庫履歴_仕入.Count > 1 Then
            Cmb_Siirebun.SelectedIndex = -1
            Cmb_Siirebun.Text = String.Empty
        End If

    End Sub


#End Region

    Private ReadOnly Property zaikoDbAdapter As dsDaoTableAdapters.店頭在庫履歴TableAdapter
        Get
            ' Each access creates a new adapter and connection from the configured connection
            ' string.
            Return New dsDaoTableAdapters.店頭在庫履歴TableAdapter With {.Connection = New OleDbConnection(clsAppConfig.GetDB接続文字列())}
        End Get
    End Property

#End Region

End Class
