Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.MVCCommon.clsBaseModel

''' <summary>
''' 品別番号登録 確定
''' </summary>
''' <remarks>
''' 削除する品別番号を使っている取引条件マスタ・百貨店商品コードマスタ・商品マスタ_プロファイルの行を消し、
''' 品別番号マスタに、削除行（2）・変更行（0）・新規行（1）を書く（削除行を先に書く）。
''' その後、検索時の店舗で一覧を読み直す
''' </remarks>
Public Class clsUpdateBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Clone copies only the schema, so loTarget starts with no rows.
        Dim loTarget As dsDao.品別番号マスタ全店DataTable = CType(moModel.HinbetsuList.Clone(), dsDao.品別番号マスタ全店DataTable)

        '使用しているマスタの行を削除
        Dim loTaJoken As New dsDaoTableAdapters.取引条件マスタTableAdapter
        Dim loTaSyohin As New dsDaoTableAdapters.百貨店商品コードマスタTableAdapter
        Dim loTaProfile As New dsDaoTableAdapters.商品マスタ_プロファイルTableAdapter
        ' The dependent master rows are deleted before the 品別番号 rows are written.
        For Each loHin As clsHinbetsu In moModel.DeleteHinbetsuList
            loTaJoken.DeleteByDeptTenHin(loHin.HKigyoGLN, loHin.HTenpoGLN, loHin.Hinbetsu)
            loTaSyohin.DeleteByDeptTenHin(loHin.HKigyoGLN, loHin.HTenpoGLN, loHin.Hinbetsu)
            loTaProfile.DeleteByDeptTenHin(loHin.HKigyoGLN, loHin.HTenpoGLN, loHin.Hinbetsu)
        Next

        '書き込む行（削除行を先に）
        For Each liState As Integer In New Integer() {InputType.削除状態, InputType.新規入力, InputType.新規入力状態}
            For Each loRow As dsDao.品別番号マスタ全店Row In moModel.HinbetsuList
                ' Removed rows, rows in any other state (such as unchanged 新規入力済 rows) and rows
                ' with no 品別番号 are not written.
                If loRow.RowState = DataRowState.Deleted OrElse loRow.入力状態区分 <> liState OrElse loRow.Is品別番号Null Then
                    Continue For
                End If
                ' ImportRow copies the row's values and its RowState into loTarget.
                loTarget.ImportRow(loRow)
            Next
        Next
        For Each loRow As dsDao.品別番号マスタ全店Row In loTarget
            ' Rows with no 百貨店企業ＧＬＮ get the retailer from the model's DeptGLN.
            If loRow.Is百貨店企業ＧＬＮNull Then
                loRow.百貨店企業ＧＬＮ = moModel.DeptGLN
            End If
        Next

        Dim loTa As New dsDaoTableAdapters.品別番号マスタ全店TableAdapter
        loTa.DelUpsert(loTarget)

        '読み直し
        moModel.TenpoGLN = moModel.SearchTenpoGLN
        Dim loSearch As New clsSearchBus(moModel)
        loSearch.CsActionBus()
    End Sub

End Class
