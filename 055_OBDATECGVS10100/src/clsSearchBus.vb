' Reads four tables in full (企業情報マスタ, システム設定, ＪＡＮメーカーコードマスタ and 百貨店企業マスタ) and copies them into the
' shared clsMainModel. Each company row overwrites the supplier fields, so the last row wins; null
' columns are skipped and keep earlier values. Setting rows and department store rows only update
' entries the model's lists already hold, matched by category and code or by GLN. JAN maker codes
' are collected, sorted as strings and appended to JANMakerCdList.
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.DBUtil

''' <summary>
''' SearchBus
''' </summary>
''' <remarks></remarks>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub
    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim loDtKigyo As DaoDataSet.企業情報マスタDataTable = Nothing       '「企業情報マスタ」取得用テーブル
        Dim loDtSystem As DaoDataSet.システム設定DataTable = Nothing        '「システム設定」取得用テーブル
        Dim loDtJan As DaoDataSet.JanMakerCodeDataTable = Nothing   '「ＪＡＮメーカーコードマスタ」取得用テーブル
        Dim loDtHyakka As DaoDataSet.百貨店企業マスタDataTable = Nothing    '「百貨店企業マスタ」から取得したデータテーブル
        Dim loTaKigyo As dsDaoTableAdapters.企業情報マスタTableAdapter = Nothing
        Dim loTaSystem As dsDaoTableAdapters.システム設定TableAdapter = Nothing
        Dim loTaJan As dsDaoTableAdapters.ＪＡＮメーカーコードマスタTableAdapter = Nothing
        Dim loJanCdList As New List(Of String)
        'DB操作（企業情報マスタ）用
        loDtKigyo = New DaoDataSet.企業情報マスタDataTable
        loTaKigyo = New dsDaoTableAdapters.企業情報マスタTableAdapter
        'DB操作（システム設定）用
        loDtSystem = New DaoDataSet.システム設定DataTable
        loTaSystem = New dsDaoTableAdapters.システム設定TableAdapter
        'DB操作（ＪＡＮメーカーコードマスタ）用
        loDtJan = New DaoDataSet.JanMakerCodeDataTable
        loTaJan = New dsDaoTableAdapters.ＪＡＮメーカーコードマスタTableAdapter
        'DB操作（百貨店企業マスタ）用
        loDtHyakka = New DaoDataSet.百貨店企業マスタDataTable
        Dim loTriHyakka = New dsDaoTableAdapters.百貨店企業マスタTableAdapter
        '企業情報マスタの取得
        loTaKigyo.Fill(loDtKigyo)

        'システム設定の取得
        loTaSystem.Fill(loDtSystem)

        'ＪＡＮメーカーコードマスタの取得
        loTaJan.Fill(loDtJan)

        '百貨店企業マスタの取得
        loTriHyakka.Fill(loDtHyakka)

        '企業情報マスタテーブル
        For Each loRow As DaoDataSet.企業情報マスタRow In loDtKigyo
            ' Changes only the in-memory row; nothing in this method writes loDtKigyo back.
            loRow.入力状態区分 = -1
            'モデルに格納
            moModel.ShiirekigyoGLN = loRow.仕入企業ＧＬＮ
            ' Null columns are checked and skipped instead of read, because reading a null column
            ' through a typed row throws StrongTypingException; the model keeps its empty default
            ' or an earlier row's value.
            If Not loRow.Is仕入企業コードNull Then
                moModel.ShiirekigyoCd = loRow.仕入企業コード
            End If

            If Not loRow.Is仕入企業名称Null Then
                moModel.ShiirekigyoNm = loRow.仕入企業名称
            End If

            If Not loRow.Is仕入企業事業所コードNull Then
                moModel.Shiirekigyo_J_Cd = loRow.仕入企業事業所コード
            End If

            If Not loRow.Is仕入企業事業所名称Null Then
                moModel.Shiirekigyo_J_Nm = loRow.仕入企業事業所名称
            End If

            ' Read without a null check, like the supplier GLN above, so a null here throws
            ' instead of being skipped.
            moModel.Shiirekigyo_J_GLN = loRow.仕入企業事業所ＧＬＮ

            If Not loRow.IsProductShipperGlnNull Then
                moModel.ShukkaMotoGLN = loRow.商品出荷元ＧＬＮ
            End If

            If Not loRow.Is商品カテゴリーNull Then
                moModel.Category = loRow.商品カテゴリー
            End If

            If Not loRow.Is担当者名Null Then
                moModel.TantoushaNm = loRow.担当者名
            End If

            If Not loRow.Is電話番号Null Then
                moModel.TelNo = loRow.電話番号
            End If
        Next

        'システム設定テーブル格納
        For Each loRowSystem As DaoDataSet.システム設定Row In loDtSystem
            ' Each setting row is compared with each model entry; a row with no matching entry is
            ' dropped, and an entry with no row keeps its Content. Example: the row (プリンタ名,
            ' 出荷明細書用, P1) sets that entry's Content to P1. And evaluates both comparisons.
            For Each olSystem As clsSystemSettei In moModel.SystemSetteiList
                If loRowSystem.区分名称 = olSystem.CategoryName And _
                    loRowSystem.コード_値 = olSystem.Code Then
                    olSystem.Content = loRowSystem.内容
                End If
            Next
        Next

        '百貨店企業マスタテーブル
        For Each loRow As DaoDataSet.百貨店企業マスタRow In loDtHyakka
            For Each olTeianNo As clsNouhinTeianNo In moModel.NouhinTeianNo
                '百貨店企業マスタの百貨店企業GLNと、住所の事業所ｇｌｎが一致した場合
                If loRow.DepartmentStoreGln.Equals(olTeianNo.HyakkaGLN) Then
                    ' The Exit For below stops at the first entry with this GLN, so if two entries
                    ' share a GLN only the first gets the start and end numbers.
                    olTeianNo.NTStartNo = loRow.納品提案開始番号
                    olTeianNo.NTEndNo = loRow.納品提案終了番号
                    Exit For
                End If
            Next

        Next

        'jan
        For Each loRowJan As DaoDataSet.JanMakerCodeMasterRow In loDtJan
            ' Codes go into a local list first so they can be sorted before they reach the model.
            loJanCdList.Add(loRowJan.JanMakerCode)
        Next

        'Listをソート
        loJanCdList.Sort()

        'ListをソートしLabel以降に出力
        For Each loCd As String In loJanCdList
            ' Appended without clearing JANMakerCdList. The order is string order, not numeric, so
            ' for example 100 comes before 99.
            moModel.JANMakerCdList.Add(loCd.ToString)
        Next

    End Sub

End Class
