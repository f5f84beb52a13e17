' Fetches the model table and its single-item rows for the model's Kataban, rewrites each item
' row, and stores both tables on the shared model. Column defaults are set before filling. The tax
' type from the first model row then picks the tax-included or tax-excluded retail price for each
' item's JAN price.
Option Strict On
Option Explicit On

Imports OBDATEC.FW.MVCCommon

''' <summary>
''' クラス名:clsSearchBus
''' </summary>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 数表示にあたってのアクション。
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()

        Dim OtbDao As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable = Nothing
        Dim OtbDao2 As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable = Nothing
        Dim OtbTa As dsSyohinMstDaoTableAdapters.商品マスタ_カタログ_型番TableAdapter = Nothing
        Dim OtbTa2 As dsSyohinMstDaoTableAdapters.商品マスタ_カタログ_単品TableAdapter = Nothing
        Dim strTaxType As String = String.Empty

        OtbDao = New dsSyohinMstDao.商品マスタ_カタログ_型番DataTable
        OtbDao2 = New dsSyohinMstDao.商品マスタ_カタログ_単品DataTable
        OtbTa = New dsSyohinMstDaoTableAdapters.商品マスタ_カタログ_型番TableAdapter
        OtbTa2 = New dsSyohinMstDaoTableAdapters.商品マスタ_カタログ_単品TableAdapter
        ' DefaultValue only fills columns that a new row does not set itself.
        OtbDao2.取引先型番Column.DefaultValue = Me.moModel.Kataban
        OtbDao2.入力状態区分Column.DefaultValue = 1
        OtbTa.Fill(OtbDao, moModel.Kataban)
        ' Only the first model row is read below; with none, the tax type stays empty.
        OtbTa2.Fill(OtbDao2, moModel.Kataban)

        '消費税区分取得
        If OtbDao.Rows.Count > 0 Then
            strTaxType = OtbDao.Rows(0)("税区分").ToString()
        End If

        '単品側の入力状態の書き換え
        For Each mdr As dsSyohinMstDao.商品マスタ_カタログ_単品Row In OtbDao2
            ' Every loaded row gets -1, whatever value Fill or the column default gave it.
            mdr.入力状態区分 = -1
            ' Tax type "2" selects the tax-included price. Any other value, including the empty
            ' string left when no model row exists, selects the tax-excluded price.
            If "2" = strTaxType Then
                mdr.JAN売価 = mdr.小売指示売単価税込
            Else
                mdr.JAN売価 = mdr.小売指示売単価税抜
            End If
        Next

        ' The tables are assigned only after every row has been rewritten, so readers of JANList
        ' always see the adjusted values.
        moModel.JANList = OtbDao2
        moModel.KataTbl = OtbDao

    End Sub

End Class
