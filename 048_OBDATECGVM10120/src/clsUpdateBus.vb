Option Explicit On

Imports OBDATEC.FW.DBUtil
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV.M10120.dsSyohinMstDaoTableAdapters

''' <summary>
''' クラス名:clsUpdateBus
''' 説明    ：商品修正の確定。1トランザクションで、型番（変更がある場合）、JAN（変更・追加・削除行）を更新し、
'''           小売別商品マスタ（商品マスタ_プロファイル）を、税区分の変更では型番の全JAN、ＪＡＮ売価の変更とJANの削除では
'''           そのJANについて削除し、その他の変更では未送信に戻す（再送信が必要）
''' </summary>
Public Class clsUpdateBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>型番の更新区分（0:変更なし 1:変更あり 2:税区分のみ変更 3:税区分とその他の変更）</summary>
    Private mintUpdateType As Integer

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">チェック済みの画面の入力</param>
    ''' <param name="pintUpdateType">型番の更新区分</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal pintUpdateType As Integer)
        MyBase.New(poModel)
        ' The value decides two things: zero skips both the 型番 update and its profile target. 2
        ' and 3 delete all of the 型番's profile rows. Any other non-zero value, such as 1, marks
        ' them for resend.
        mintUpdateType = pintUpdateType
    End Sub

    ''' <summary>
    ''' 確定処理
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' The statements for the three tables are registered with this updater in order below and
        ' run by the single CsExecuteUpdate call at the end.
        Dim oUpdater As New clsMultiTblUpdater
        Dim oKataTA As New 商品マスタ_カタログ_型番TableAdapter
        Dim oJanTA As New 商品マスタ_カタログ_単品TableAdapter
        Dim oProfileTA As New 商品マスタ_プロファイルTableAdapter
        ' Profile targets come from both the 型番 step and the JAN loop, and they are handed to the
        ' profile adapter as one list.
        Dim oProfileTargets As New List(Of 商品マスタ_プロファイルTableAdapter.clsTarget)
        Dim oJanTbl As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable

        '型番
        If mintUpdateType <> 0 Then
            ' The 型番 row is re-read from the database, so columns the screen does not carry keep
            ' their stored values; only row 0 is edited.
            Dim oKataTbl As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable = oKataTA.GetDataBy(moModel.Kataban)
            PsSetKataRow(oKataTbl(0))
            ' The row is edited in place before SetUpdateTarget, so the adapter receives a table
            ' that already holds the screen values.
            oKataTA.SetUpdateTarget(oKataTbl)

            '税区分の変更：型番の全JANの小売別商品マスタを削除、その他の変更：再送信
            oProfileTargets.Add(PfTarget(Nothing, mintUpdateType = 2 OrElse mintUpdateType = 3))
        End If

        'JAN（変更・追加・削除の行）
        oJanTbl = CType(moModel.JANList.Clone, dsSyohinMstDao.商品マスタ_カタログ_単品DataTable)
        ' oJanTbl starts as an empty copy of JANList's schema (Clone copies structure only), so it
        ' ends up with just the rows that pass the filter below.
        For Each oRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row In moModel.JANList
            ' The RowState test comes first because reading a column of a Deleted row throws, and
            ' OrElse stops before that. Rows with a null or -1 入力状態区分 are the unchanged rows read
            ' from the database and are not written.
            If oRow.RowState = DataRowState.Deleted OrElse oRow.Is入力状態区分Null OrElse oRow.入力状態区分 = -1 Then Continue For
            '画面で編集中の行は編集中の値（ItemArray）を写す
            oJanTbl.Rows.Add(oRow.ItemArray)
            ' 入力状態区分 2 deletes that JAN's profile rows. State 0 deletes them only when 修正区分 is 1
            ' and otherwise marks them for resend; for example, a row edited in frmJANOp gets 0/0
            ' and so is resent. Any other state is still written to the JAN table but adds no
            ' profile target.
            If oRow.入力状態区分 = 2 Then
                oProfileTargets.Add(PfTarget(oRow.商品コード_ＧＴＩＮ, True))
            ElseIf oRow.入力状態区分 = 0 Then
                oProfileTargets.Add(PfTarget(oRow.商品コード_ＧＴＩＮ, Not oRow.Is修正区分Null AndAlso oRow.修正区分 = 1))
            End If
        Next
        oJanTA.SetUpdateTarget(oJanTbl)
        ' The adapter receives the tax class entered on screen, not the one still stored on the 型番
        ' row.
        oJanTA.setZeikbn(moModel.ZeiKbn)
        ' The JAN adapter supplies separate update, insert and delete builders, so this one
        ' registration covers changed, added and removed rows of oJanTbl.
        oUpdater.CsAddDelUpsertList(oJanTA, AddressOf oJanTA.CreateUpdateSQL, AddressOf oJanTA.CreateInsertSQL, AddressOf oJanTA.CreateDeleteSQL)

        '型番はJANの後（JANの存在確認は型番の税区分で売価を読むため、変更前の税区分で行う）
        If mintUpdateType <> 0 Then
            oUpdater.CsAddUpdateList(oKataTA, AddressOf oKataTA.getUpdateSQL)
        End If

        '小売別商品マスタ
        oProfileTA.SetUpdateTarget(oProfileTargets)
        ' Profile statements are registered last. With no 型番 change and no JAN row in state 0 or
        ' 2, the target list is empty.
        oUpdater.CsAddUpdateList(oProfileTA, AddressOf oProfileTA.CreateUpdateSQL)

        ' Runs the registered statements in registration order: JAN, then 型番 if it changed, then
        ' profile.
        oUpdater.CsExecuteUpdate()
    End Sub

    ''' <summary>
    ''' 小売別商品マスタの更新対象
    ''' </summary>
    ''' <param name="psJAN">JAN（Nothing は型番の全JAN）</param>
    ''' <param name="pbDelete">True:削除 False:再送信</param>
    Private Function PfTarget(ByVal psJAN As String, ByVal pbDelete As Boolean) As 商品マスタ_プロファイルTableAdapter.clsTarget
        Dim oTarget As New 商品マスタ_プロファイルTableAdapter.clsTarget
        ' Every target carries the screen's 型番, so targets differ only by JAN and the delete flag.
        oTarget.取引先型番 = moModel.Kataban
        oTarget.商品コード_ＧＴＩＮ = psJAN
        oTarget.削除 = pbDelete
        Return oTarget
    End Function

    ''' <summary>
    ''' 画面の入力を型番の行に設定する（画面にない列は DB の値のまま）
    ''' </summary>
    Private Sub PsSetKataRow(ByVal poRow As dsSyohinMstDao.商品マスタ_カタログ_型番Row)
        ' The typed table is taken from the row itself, so the column objects used below belong to
        ' this row's table.
        Dim oTbl As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable = CType(poRow.Table, dsSyohinMstDao.商品マスタ_カタログ_型番DataTable)

        ' Each value goes through PsSetValue, so an emptied screen field clears the column to NULL
        ' instead of storing an empty string.
        PsSetValue(poRow, oTbl.グループColumn, moModel.GroupCd)
        PsSetValue(poRow, oTbl.商品名称Column, moModel.SyohinN)
        PsSetValue(poRow, oTbl.有効日Column, moModel.Yukobi)
        PsSetValue(poRow, oTbl.展開予定開始日Column, moModel.TYKaisibi)
        PsSetValue(poRow, oTbl.展開予定終了日Column, moModel.TYSyuryobi)
        PsSetValue(poRow, oTbl.削除予定日Column, moModel.DelYoteibi)
        PsSetValue(poRow, oTbl.発注単位入数Column, moModel.Irisu)
        PsSetValue(poRow, oTbl.取引先型番補助Column, moModel.KatabanHojoCd)
        PsSetValue(poRow, oTbl.商品標準分類コードColumn, moModel.SyohinBunruiCd)
        PsSetValue(poRow, oTbl.メーカーブランドColumn, moModel.MBrand)
        PsSetValue(poRow, oTbl.シーズンコードColumn, moModel.SeasonCd)
        PsSetValue(poRow, oTbl.税区分Column, moModel.ZeiKbn)
        '税区分「2」は税込値段、それ以外は税抜値段（単品と同じ）
        If moModel.ZeiKbn = "2" Then
            PsSetValue(poRow, oTbl.メーカー希望小売価格税抜_スタイルColumn, String.Empty)
            PsSetValue(poRow, oTbl.メーカー希望小売価格税込_スタイルColumn, moModel.Baika)
        Else
            PsSetValue(poRow, oTbl.メーカー希望小売価格税抜_スタイルColumn, moModel.Baika)
            PsSetValue(poRow, oTbl.メーカー希望小売価格税込_スタイルColumn, String.Empty)
        End If
        '型番オプション
        PsSetValue(poRow, oTbl.取引先型番名称Column, moModel.KatabanN)
        PsSetValue(poRow, oTbl.商品名称半角カナColumn, moModel.SyohinNHalf)
        PsSetValue(poRow, oTbl.製造元企業ＧＬＮColumn, moModel.SeizoumotoGLN)
        PsSetValue(poRow, oTbl.商品管理区分Column, moModel.SyohinKanrikbn)
        PsSetValue(poRow, oTbl.プロパー_セール区分Column, moModel.ProSalekbn)
        PsSetValue(poRow, oTbl.素材１Column, moModel.Sozai1)
        PsSetValue(poRow, oTbl.素材２Column, moModel.Sozai2)
        PsSetValue(poRow, oTbl.原産国Column, moModel.Gensankoku)
        Dim strStyles() As String = {moModel.SyohinStyle00, moModel.SyohinStyle01, moModel.SyohinStyle02, moModel.SyohinStyle03, moModel.SyohinStyle04, _
                                     moModel.SyohinStyle05, moModel.SyohinStyle06, moModel.SyohinStyle07, moModel.SyohinStyle08, moModel.SyohinStyle09, _
                                     moModel.SyohinStyle10, moModel.SyohinStyle11, moModel.SyohinStyle12, moModel.SyohinStyle13, moModel.SyohinStyle14, _
                                     moModel.SyohinStyle15, moModel.SyohinStyle16, moModel.SyohinStyle17, moModel.SyohinStyle18, moModel.SyohinStyle19}
        ' The 20 style values are written by position. The loop relies on the スタイル_００ to スタイル_１９
        ' columns being consecutive in the table, so i = 5 writes ordinal + 5, the スタイル_０５ column;
        ' reordering those columns would shift the values.
        Dim intStyle As Integer = oTbl.商品属性_スタイル_００Column.Ordinal
        For i As Integer = 0 To strStyles.Length - 1
            PsSetValue(poRow, oTbl.Columns(intStyle + i), strStyles(i))
        Next
        PsSetValue(poRow, oTbl.発注単位数Column, moModel.HattyuTanisu)
        PsSetValue(poRow, oTbl.最小発注単位Column, moModel.SaisyoHattyuTani)
        PsSetValue(poRow, oTbl.納入形態Column, moModel.NonyuKeitai)
        PsSetValue(poRow, oTbl.展開年度Column, moModel.Tebkainendo)
    End Sub

    ''' <summary>
    ''' 列に値を設定する（空は NULL）
    ''' </summary>
    Private Sub PsSetValue(ByVal poRow As DataRow, ByVal poCol As DataColumn, ByVal psValue As String)
        ' Nothing and String.Empty both become DBNull. Any other text, including blanks, is
        ' assigned as given and left to DataRow's conversion to the column type.
        If String.IsNullOrEmpty(psValue) Then
            poRow(poCol) = DBNull.Value
        Else
            poRow(poCol) = psValue
        End If
    End Sub

End Class
