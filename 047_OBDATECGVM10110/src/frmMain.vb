Imports OBDATEC.FW.CommonProc

''' <summary>
''' 商品一覧（型番一覧）
''' 説明      ：登録済みの型番を一覧表示する。行の「修正」で商品修正（M10120）を開き、閉じたら一覧を読み直す。
'''             選択した型番は「削除」で、単品・企業別・小売別商品マスタとともに削除する
''' </summary>
Public Class frmMain

#Region "定数"
    Private Const C_選択 As String = "Mrt_Check"                '選択列
    Private Const C_修正 As String = "Mrt_BtnSyusei"            '修正ボタン列
    Private Const C_選択ヘッダ As String = "CellDelete"         'ヘッダの全選択チェックボックス
#End Region

#Region "イベント"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.setTitle("商品一覧")
    End Sub

    ''' <summary>
    ''' ロード：型番一覧を表示する
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The list is loaded once when the screen opens. It is reloaded after each edit or
            ' delete.
            Call Me.ExecSearch()
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 行の「修正」：商品修正画面を開き、閉じたら一覧を読み直す
    ''' </summary>
    Private Sub Tbl_Kataban_CellContentClick(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_Kataban.CellContentClick
        Try
            ' Clicks are ignored while nothing is bound.
            If Me.Tbl_Kataban.DataSource Is Nothing Then Return

            'ヘッダの全選択
            If e.Scope = GrapeCity.Win.MultiRow.CellScope.ColumnHeader AndAlso e.CellName = C_選択ヘッダ Then
                ' Commits any pending checkbox edit before the selections are overwritten.
                Me.Tbl_Kataban.EndEdit()
                Dim oHeaderCheck As GrapeCity.Win.MultiRow.CheckBoxCell = CType(Me.Tbl_Kataban.ColumnHeaders("Header").Cells.Item(e.CellName), GrapeCity.Win.MultiRow.CheckBoxCell)
                ' The header's new state is the opposite of its current value. A header that has
                ' never been set converts to False, so the first click checks every row.
                Dim blnCheck As Boolean = Not CType(oHeaderCheck.Value, Boolean)
                For Each oRow As GrapeCity.Win.MultiRow.Row In Me.Tbl_Kataban.Rows
                    ' Every grid row's selection cell gets the same value.
                    oRow.Cells.Item(C_選択).Value = blnCheck
                Next
                oHeaderCheck.Value = blnCheck
                Return
            End If

            ' Apart from the header checkbox, only the 修正 button in a data row does anything.
            If e.Scope <> GrapeCity.Win.MultiRow.CellScope.Row OrElse e.CellName <> C_修正 Then Return
            Me.WriteBtnPushLog(Me.Tbl_Kataban(e.RowIndex, e.CellIndex).Value.ToString, e.RowIndex)

            ' The blank add-row has no bound item and yields Nothing, which ends the handler.
            Dim oItem As dsSyohinMstDao.商品マスタ_カタログ_型番_表示Row = PfGetBindRow(Me.Tbl_Kataban.Rows.Item(e.RowIndex))
            If oItem Is Nothing Then Return

            Dim ofrmSyusei As New OBDATEC.GV.M10120.frmMain(oItem.取引先型番)
            ' The edit screen is modal. The reload below runs only after it closes, so its changes
            ' appear in the list.
            ofrmSyusei.ShowDialog(Me)

            Call Me.ExecSearch()
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 削除：選択した型番を削除する
    ''' </summary>
    Private Sub Btn_Delete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Delete.Click
        Dim oModel As New clsMainModel
        Dim blnHasProfile As Boolean = False
        Dim intCount As Integer = 0

        Try
            Me.WriteBtnPushLog(sender, False)
            If Me.Tbl_Kataban.DataSource Is Nothing Then Return
            ' Commits the last checkbox click so the 選択 values read below are current.
            Me.Tbl_Kataban.EndEdit()

            oModel.KatabanList = CType(Me.Tbl_Kataban.DataSource, dsSyohinMstDao.商品マスタ_カタログ_型番_表示DataTable)

            '選択した型番と、小売別商品マスタの有無
            Dim oProfileTA As New dsSyohinMstDaoTableAdapters.商品マスタ_プロファイルTableAdapter
            ' The same profile table is refilled for each checked model number. The flag is set
            ' once any of them has a profile row and is never reset.
            Dim oProfileDT As New dsSyohinMstDao.商品マスタ_プロファイルDataTable
            For Each oRow As dsSyohinMstDao.商品マスタ_カタログ_型番_表示Row In oModel.KatabanList
                If Not oRow.Is選択Null AndAlso oRow.選択 Then
                    intCount += 1
                    oProfileTA.Fill(oProfileDT, oRow.取引先型番)
                    If oProfileDT.Rows.Count <> 0 Then blnHasProfile = True
                End If
            Next

            ' With nothing checked, an error is shown and no delete runs.
            If intCount = 0 Then
                Me.CsShowErrMessage("rC1502：削除対象のデータをチェックしてください。", String.Empty)
                Return
            End If

            ' When any checked model number has a profile, a different confirmation is shown, one
            ' that says those profiles will be deleted too.
            If blnHasProfile Then
                If Me.CsShowQuestionMessage("rQ1014：既に小売別商品マスタが登録済みの商品マスタを変更・削除しようとしています。" & vbCrLf & "削除した場合は、小売別商品マスタも削除されます。" & vbCrLf & "変更した場合は、小売別商品マスタの再送信が必要となります。" & vbCrLf & "よろしいですか？", String.Empty) <> Windows.Forms.DialogResult.OK Then Return
            Else
                If Me.CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) <> Windows.Forms.DialogResult.OK Then Return
            End If

            Dim oBus As New clsDeleteBus(oModel)
            oBus.CsActionBus()
            Me.CsShowInfomationMessage("rI1005：確定処理が終了しました。", String.Empty)

            ' Reloading binds a new table, which also clears all checks.
            Call Me.ExecSearch()
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region

#Region "Function"
    ''' <summary>
    ''' 型番一覧を読み直して表示する
    ''' </summary>
    Private Sub ExecSearch()
        Dim oBus As New clsSearchBus(New clsMainModel)
        oBus.CsActionBus()
        ' A new table is bound on each search, so earlier selections are lost.
        Me.Tbl_Kataban.DataSource = oBus.Model.KatabanList
        ' Styling is applied after binding so it covers the new rows.
        clsMultirowUtil.CsChangeStyle(Me.Tbl_Kataban)
    End Sub

    ''' <summary>
    ''' バインドデータの取得
    ''' </summary>
    Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As dsSyohinMstDao.商品マスタ_カタログ_型番_表示Row
        ' Returns Nothing when the row is missing or has no bound data, for example the add-row.
        If poGcRow Is Nothing OrElse poGcRow.DataBoundItem Is Nothing Then Return Nothing
        Return CType(CType(poGcRow.DataBoundItem, DataRowView).Row, dsSyohinMstDao.商品マスタ_カタログ_型番_表示Row)
    End Function
#End Region

End Class
