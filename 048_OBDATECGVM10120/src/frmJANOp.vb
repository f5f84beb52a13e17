Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.MVCCommon

''' <summary>
''' ＪＡＮオプションダイアログ
''' 説明      ：商品修正の JAN 明細1行（PsAcceptRow で受け取った行）のオプション項目（レシート商品名半角カナ、
'''             商品単品名称、商品単品名称半角カナ、商品属性（単品）００～１９）を入力する。確定時に clsCheckJANOptionBus で
'''             チェックし、エラーがなければ受け取った行に書き戻して閉じる
''' </summary>
Public Class frmJANOp

#Region "フィールド"

    ''' <summary>編集対象のJAN行（明細グリッドのバインド行）</summary>
    Private mdrJAN As dsSyohinMstDao.商品マスタ_カタログ_単品Row = Nothing

#End Region

#Region "View復元"

    ''' <summary>
    ''' 編集対象のJAN行を受け取る
    ''' </summary>
    ''' <param name="poRow">明細グリッドのバインド行</param>
    Public Sub PsAcceptRow(ByVal poRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row)
        ' The row is kept by reference, not copied, and PsSetData later writes into this same grid
        ' row. It must be set before PsViewModelData or a confirm, both of which read mdrJAN.
        mdrJAN = poRow
    End Sub

    ''' <summary>
    ''' モデルの JAN 一覧から、受け取った行と同じ JAN の行の値を画面に表示する
    ''' </summary>
    ''' <param name="Model">JANList に明細グリッドのデータを持つモデル</param>
    Public Sub PsViewModelData(ByVal Model As clsMainModel)
        Dim oTbl As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable = Model.JANList
        Dim oRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row = mdrJAN

        '入力されたJANと一致するデータを表示する
        For Each oItem As dsSyohinMstDao.商品マスタ_カタログ_単品Row In oTbl
            ' Finds the first non-deleted JANList row whose GTIN text equals the received row's,
            ' reading both through C_DataGet. The RowState test keeps deleted rows from being
            ' read. If nothing matches, oRow stays mdrJAN and that row's own values are shown.
            If oItem.RowState <> DataRowState.Deleted AndAlso clsCommonUtil.C_DataGet(oItem, oTbl.商品コード_ＧＴＩＮColumn) = clsCommonUtil.C_DataGet(mdrJAN, oTbl.商品コード_ＧＴＩＮColumn) Then
                oRow = oItem
                Exit For
            End If
        Next

        ' Every field below is read from the same row, oRow. The display can therefore come from
        ' the matching JANList row rather than from mdrJAN itself.
        Lbl_JANCd_Disp.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品コード_ＧＴＩＮColumn)
        Txt_ReciptNHalf.Text = clsCommonUtil.C_DataGet(oRow, oTbl.レシート商品名半角カナColumn)
        Txt_SyohinTanpinN.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品単品名称Column)
        Txt_SyohinTanpinNHalf.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品単品名称半角カナColumn)
        Txt_SyohinTanpin00.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_００Column)
        Txt_SyohinTanpin01.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_０１Column)
        Txt_SyohinTanpin02.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_０２Column)
        Txt_SyohinTanpin03.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_０３Column)
        Txt_SyohinTanpin04.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_０４Column)
        Txt_SyohinTanpin05.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_０５Column)
        Txt_SyohinTanpin06.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_０６Column)
        Txt_SyohinTanpin07.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_０７Column)
        Txt_SyohinTanpin08.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_０８Column)
        Txt_SyohinTanpin09.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_０９Column)
        Txt_SyohinTanpin10.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１０Column)
        Txt_SyohinTanpin11.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１１Column)
        Txt_SyohinTanpin12.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１２Column)
        Txt_SyohinTanpin13.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１３Column)
        Txt_SyohinTanpin14.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１４Column)
        Txt_SyohinTanpin15.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１５Column)
        Txt_SyohinTanpin16.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１６Column)
        Txt_SyohinTanpin17.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１７Column)
        Txt_SyohinTanpin18.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１８Column)
        Txt_SyohinTanpin19.Text = clsCommonUtil.C_DataGet(oRow, oTbl.商品属性_単品_１９Column)
    End Sub

#End Region

#Region "Model再設定"

    ''' <summary>
    ''' 画面の入力値からモデルを作る
    ''' </summary>
    Protected Function PfGetData() As clsMainModel
        ' Only the JAN option fields are set on a fresh model, which is the input for
        ' clsCheckJANOptionBus; the other properties keep their defaults.
        Dim oModel As New clsMainModel

        ' Each value is trimmed, so a field holding only spaces reaches the check and the row as
        ' an empty string.
        oModel.RSyohinNHalf = Txt_ReciptNHalf.Text.Trim                 'レシート商品名半角カナ
        oModel.SyohinTanpinN = Txt_SyohinTanpinN.Text.Trim              '商品単品名称
        oModel.SyohinTanpinNHalf = Txt_SyohinTanpinNHalf.Text.Trim      '商品単品名称半角カナ
        oModel.SyohinTanpin00 = Txt_SyohinTanpin00.Text.Trim
        oModel.SyohinTanpin01 = Txt_SyohinTanpin01.Text.Trim
        oModel.SyohinTanpin02 = Txt_SyohinTanpin02.Text.Trim
        oModel.SyohinTanpin03 = Txt_SyohinTanpin03.Text.Trim
        oModel.SyohinTanpin04 = Txt_SyohinTanpin04.Text.Trim
        oModel.SyohinTanpin05 = Txt_SyohinTanpin05.Text.Trim
        oModel.SyohinTanpin06 = Txt_SyohinTanpin06.Text.Trim
        oModel.SyohinTanpin07 = Txt_SyohinTanpin07.Text.Trim
        oModel.SyohinTanpin08 = Txt_SyohinTanpin08.Text.Trim
        oModel.SyohinTanpin09 = Txt_SyohinTanpin09.Text.Trim
        oModel.SyohinTanpin10 = Txt_SyohinTanpin10.Text.Trim
        oModel.SyohinTanpin11 = Txt_SyohinTanpin11.Text.Trim
        oModel.SyohinTanpin12 = Txt_SyohinTanpin12.Text.Trim
        oModel.SyohinTanpin13 = Txt_SyohinTanpin13.Text.Trim
        oModel.SyohinTanpin14 = Txt_SyohinTanpin14.Text.Trim
        oModel.SyohinTanpin15 = Txt_SyohinTanpin15.Text.Trim
        oModel.SyohinTanpin16 = Txt_SyohinTanpin16.Text.Trim
        oModel.SyohinTanpin17 = Txt_SyohinTanpin17.Text.Trim
        oModel.SyohinTanpin18 = Txt_SyohinTanpin18.Text.Trim
        oModel.SyohinTanpin19 = Txt_SyohinTanpin19.Text.Trim
        Return oModel
    End Function

    ''' <summary>
    ''' チェック済みのモデルの値を編集対象の行に書き戻す（未変更の行は変更行にする）
    ''' </summary>
    ''' <param name="poModel">チェック済みのモデル</param>
    Protected Sub PsSetData(ByVal poModel As clsMainModel)
        ' Values from the checked model are written straight into the bound row, so the grid shows
        ' them as soon as the dialog closes.
        mdrJAN.レシート商品名半角カナ = poModel.RSyohinNHalf
        mdrJAN.商品単品名称 = poModel.SyohinTanpinN
        mdrJAN.商品単品名称半角カナ = poModel.SyohinTanpinNHalf
        mdrJAN.商品属性_単品_００ = poModel.SyohinTanpin00
        mdrJAN.商品属性_単品_０１ = poModel.SyohinTanpin01
        mdrJAN.商品属性_単品_０２ = poModel.SyohinTanpin02
        mdrJAN.商品属性_単品_０３ = poModel.SyohinTanpin03
        mdrJAN.商品属性_単品_０４ = poModel.SyohinTanpin04
        mdrJAN.商品属性_単品_０５ = poModel.SyohinTanpin05
        mdrJAN.商品属性_単品_０６ = poModel.SyohinTanpin06
        mdrJAN.商品属性_単品_０７ = poModel.SyohinTanpin07
        mdrJAN.商品属性_単品_０８ = poModel.SyohinTanpin08
        mdrJAN.商品属性_単品_０９ = poModel.SyohinTanpin09
        mdrJAN.商品属性_単品_１０ = poModel.SyohinTanpin10
        mdrJAN.商品属性_単品_１１ = poModel.SyohinTanpin11
        mdrJAN.商品属性_単品_１２ = poModel.SyohinTanpin12
        mdrJAN.商品属性_単品_１３ = poModel.SyohinTanpin13
        mdrJAN.商品属性_単品_１４ = poModel.SyohinTanpin14
        mdrJAN.商品属性_単品_１５ = poModel.SyohinTanpin15
        mdrJAN.商品属性_単品_１６ = poModel.SyohinTanpin16
        mdrJAN.商品属性_単品_１７ = poModel.SyohinTanpin17
        mdrJAN.商品属性_単品_１８ = poModel.SyohinTanpin18
        mdrJAN.商品属性_単品_１９ = poModel.SyohinTanpin19
        'DBから読んだ未変更の行は、確定で更新されるよう変更行にする
        If Not mdrJAN.Is入力状態区分Null AndAlso mdrJAN.入力状態区分 = -1 Then
            mdrJAN.入力状態区分 = 0
            mdrJAN.修正区分 = 0
        End If
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    Private Sub frmJANOp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' An exception while setting the title is shown as a message instead of ending the
            ' form load.
            setTitle("ＪＡＮオプション")
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 確定
    ''' </summary>
    Private Sub Btn_Decision_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Decision.Click
        Dim oBus As clsCheckJANOptionBus = Nothing
        Try
            Me.WriteBtnPushLog(sender, False)
            ' The check runs on a model built from the current text boxes, not on mdrJAN, so the
            ' row is untouched until the check passes.
            oBus = New clsCheckJANOptionBus(PfGetData())
            oBus.CsActionBus()
            'エラーがある場合は画面を閉じない
            If CsShowModelMsg(oBus.Model) <> Windows.Forms.DialogResult.OK Then Return
            ' The values written back come from oBus.Model, the model as it stands after checking,
            ' not from the text boxes.
            PsSetData(oBus.Model)
            ' Close is reached only after the write-back; an exception in PsSetData shows a
            ' message and leaves the dialog open.
            Close()
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

End Class
