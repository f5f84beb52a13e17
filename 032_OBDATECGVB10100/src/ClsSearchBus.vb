' Loads what an order-proposal screen works on into ClsMainModel, taking one of two paths chosen
' by the type number given to the constructor. Type 1 (PsUpdate) reads the stored header for
' CompanyGln and NouhinTeianNo and copies its fields into the model. It then reads the detail rows
' and turns each into a 提案入力 row, with unit prices and line amounts chosen by the header's tax
' code. Type 2 (SearchRow) takes the distinct rows of SelectedItems and appends them to TeianList,
' leaving the header fields alone. CsSeveralAction, the clsBaseBus override, performs the
' dispatch.
Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 検索バス
''' </summary>
''' <remarks></remarks>
Public Class clsSearchBus
    Inherits clsBaseBus(Of ClsMainModel)

    ''' <summary>
    ''' 動作切替用列挙体
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum menSearchType As Integer
        ''' <summary>
        ''' 初期表示
        ''' </summary>
        ''' <remarks></remarks>
        Update = 1
        ''' <summary>
        ''' 手動検索
        ''' </summary>
        ''' <remarks></remarks>
        RowSearch = 2

    End Enum

    '動作切替用変数
    Private miSearchType As Integer = 0


    ''' <summary>
    ''' 検索バスを生成する
    ''' </summary>
    ''' <param name="poModel"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal poModel As ClsMainModel, ByVal piType As Integer)

        '基底クラスのNewを必ず呼び出すこと
        MyBase.New(poModel)
        ' Kept as a plain Integer and not checked here; an unknown value only fails once
        ' CsSeveralAction runs.
        miSearchType = piType

    End Sub

    ''' <summary>
    ''' 動作定義部
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub CsSeveralAction()

        ' Compares the stored Integer with the menSearchType values. 0, the field's default, or
        ' any other value throws ArgumentException with the value in the message, such as 【3】 for
        ' 3.
        Select Case miSearchType

            Case menSearchType.Update
                PsUpdate()

            Case menSearchType.RowSearch
                SearchRow()

            Case Else
                Throw New ArgumentException("タイプの指定が不正です。" _
                                        & "【" & miSearchType.ToString & "】")

        End Select

    End Sub

    ''' <summary>
    ''' データセットに対して更新をかける
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsUpdate()

        ' The header is read first because the detail loop below depends on ZeikuKbn, which is
        ' taken from it.
        Dim dtActualHeader As dsDao.実績ヘダーDataTable = Nothing
        dtActualHeader = New dsDao.実績ヘダーDataTable()

        Dim apActualHeader As New dsDaoTableAdapters.実績ヘダーTableAdapter()

        ' Only row 0 of the result is read, so the query must return at least one header for
        ' CompanyGln and NouhinTeianNo, or the indexing below throws.
        apActualHeader.FillForDenpyouHeader(dtActualHeader, _
                                            moModel.CompanyGln, _
                                            moModel.NouhinTeianNo)

        moModel.NounyuusakiGln = dtActualHeader(0).納入先ＧＬＮ
        moModel.Hinbetsu = dtActualHeader(0).品別番号
        moModel.HachuKeitai = dtActualHeader(0).発注形態
        moModel.HachuSyuuyakuNo = dtActualHeader(0).発注集約管理番号
        moModel.ZeikuKbn = dtActualHeader(0).税区分
        moModel.ShiireKbn = dtActualHeader(0).仕入区分
        moModel.HanbaiBasyoCode = dtActualHeader(0).販売場所コード
        moModel.DNouhinBasyoGln = dtActualHeader(0).直接納品先ＧＬＮ
        moModel.MisedashiBasyoCode = dtActualHeader(0).店出場所コード
        moModel.HanbaiBasyoKbn = dtActualHeader(0).販売場所区分
        ' A four-digit year in yyyy/MM/dd gives exactly ten characters, so Substring(0, 10) keeps
        ' the whole string; GetUpdateHeader later parses this text back.
        moModel.HachuKibouDateTxt = dtActualHeader(0).発注希望日.ToString("yyyy/MM/dd").Substring(0, 10)
        moModel.NounyuTeianDateTxt = dtActualHeader(0).納入提案日.ToString("yyyy/MM/dd").Substring(0, 10)
        moModel.HachuMemo = dtActualHeader(0).発注メモ
        moModel.TeianGenkaTotal = dtActualHeader(0).納品提案原価金額合計
        moModel.TeianBaikaTotal = dtActualHeader(0).納品提案売価金額合計
        moModel.teianSuryouTotal = dtActualHeader(0).納品提案発注数量合計
        moModel.Zeirtisu = dtActualHeader(0).税率.ToString()


        '実績制御実施。
        Dim dtActualMeisai As dsDao.実績明細DataTable = Nothing
        dtActualMeisai = New dsDao.実績明細DataTable()

        Dim apActualMeisai As New dsDaoTableAdapters.実績明細TableAdapter()

        ' The detail query also keys on ShiireKigyouGln, which this method does not load, so the
        ' caller must have set it.
        apActualMeisai.FillForDenpyouMeisai(dtActualMeisai, moModel.CompanyGln, moModel.ShiireKigyouGln, moModel.NouhinTeianNo)

        Dim dtTeian As New dsDao.提案入力DataTable()

        Dim drTeian As dsDao.提案入力Row = Nothing
        Dim sSql As String = String.Empty

        ' Each stored detail row becomes one 提案入力 row, in query order. Optional columns are copied
        ' only when not DBNull, because typed-row property getters throw on a null column.
        For Each drActualMeisai As dsDao.実績明細Row In dtActualMeisai.Rows

            drTeian = dtTeian.New提案入力Row()
            drTeian.百貨店商品コード = drActualMeisai.百貨店商品コード
            If Not drActualMeisai.Is百貨店商品補助コードNull Then
                drTeian.百貨店商品補助コード = drActualMeisai.百貨店商品補助コード
            End If
            drTeian.取引条件コード = drActualMeisai.取引条件コード
            If Not drActualMeisai.Is取引先型番Null Then
                drTeian.型番 = drActualMeisai.取引先型番
            End If
            drTeian.表示用_型番 = drActualMeisai.表示用_型番
            If Not drActualMeisai.Is取引先型番補助Null Then
                drTeian.型番補助 = drActualMeisai.取引先型番補助
            End If
            If Not drActualMeisai.IsカラーサイズNull Then
                drTeian.カラーサイズ = drActualMeisai.カラーサイズ
            End If
            If Not drActualMeisai.Is標準カラーコードNull Then
                drTeian.標準カラーコード = drActualMeisai.標準カラーコード
            End If
            If Not drActualMeisai.IsメーカーカラーコードNull Then
                drTeian.メーカーカラーコード = drActualMeisai.メーカーカラーコード
            End If
            If Not drActualMeisai.Isカラー名称半角カナNull Then
                drTeian.カラー名称半角カナ = drActualMeisai.カラー名称半角カナ
            End If
            If Not drActualMeisai.Isカラー名称Null Then
                drTeian.カラー名称 = drActualMeisai.カラー名称
            End If
            If Not drActualMeisai.Is共通サイズコードNull Then
                drTeian.共通サイズコード = drActualMeisai.共通サイズコード
            End If
            If Not drActualMeisai.IsメーカーサイズコードNull Then
                drTeian.メーカーサイズコード = drActualMeisai.メーカーサイズコード
            End If
            If Not drActualMeisai.Isサイズ名称半角カナNull Then
                drTeian.サイズ名称半角カナ = drActualMeisai.サイズ名称半角カナ
            End If
            If Not drActualMeisai.Isサイズ名称Null Then
                drTeian.サイズ名称 = drActualMeisai.サイズ名称
            End If
            If Not drActualMeisai.Is商品名称Null Then
                drTeian.商品名称 = drActualMeisai.商品名称
            End If
            If Not drActualMeisai.Is商品名称半角カナNull Then
                drTeian.商品名称半角カナ = drActualMeisai.商品名称半角カナ
            End If
            If Not drActualMeisai.Is発注単位数Null Then
                drTeian.発注単位数 = drActualMeisai.発注単位数
            End If
            If Not drActualMeisai.Is商品コード_ＧＴＩＮNull Then
                drTeian.ＪＡＮ = drActualMeisai.商品コード_ＧＴＩＮ
            End If
            If Not drActualMeisai.Is発注単位入数Null Then
                drTeian.発注単位入数 = drActualMeisai.発注単位入数
            End If
            drTeian.納品提案数量 = drActualMeisai.納品提案数量
            ' The slip line number is kept in 行, so GetUpdateMeisai can write it back to 伝票行番号
            ' and, for one GLN, to 仕入伝票行番号.
            drTeian.行 = drActualMeisai.伝票行番号

            'コード設定
            Dim 原単価新 As Decimal = 0
            Dim 売単価新 As Decimal = 0
            Dim 原価金額新 As Decimal = 0
            Dim 売価金額新 As Decimal = 0
            Dim 納品提案数量 As Decimal = 0
            納品提案数量 = drActualMeisai.納品提案数量

            ' ZeikuKbn was just loaded from the header; "2" takes tax-included stored prices, and
            ' every other code takes the tax-excluded ones.
            If moModel.ZeikuKbn = "2" Then  '税込単価

                原単価新 = drActualMeisai.原単価税込
                売単価新 = drActualMeisai.小売指示売単価税込

                原価金額新 = Int(原単価新 * 納品提案数量)
                売価金額新 = 売単価新 * 納品提案数量

                ' The cost amount is floored by Int while the selling amount keeps its fraction.
                ' For 3 pieces at unit cost 123.5 and selling price 98.5, the amounts are 370 and
                ' 295.5.
                drTeian.原単価 = 原単価新
                drTeian.売単価 = 売単価新
                drTeian.原価金額 = 原価金額新
                drTeian.売価金額 = 売価金額新

            Else

                原単価新 = drActualMeisai.原単価税抜
                売単価新 = drActualMeisai.小売指示売単価税抜

                原価金額新 = Int(原単価新 * 納品提案数量)
                売価金額新 = 売単価新 * 納品提案数量

                drTeian.原単価 = 原単価新
                drTeian.売単価 = 売単価新
                drTeian.原価金額 = 原価金額新
                drTeian.売価金額 = 売価金額新

                drTeian.原価金額 = 原価金額新
                drTeian.売価金額 = 売価金額新

            End If

            ' Loaded rows start unselected.
            drTeian.選択 = False

            ' Rows loaded in update mode get 入力状態区分 -1 and all others get 1; GetUpdateMeisai
            ' copies this value into each detail row.
            If moModel.InputMode = emSysInputMode.Update Then
                drTeian.入力状態区分 = -1
            Else
                drTeian.入力状態区分 = 1
            End If
            dtTeian.Add提案入力Row(drTeian)

        Next

        ' Replaces TeianList outright, discarding any rows that SearchRow added before.
        moModel.TeianList = dtTeian

    End Sub

    ''' <summary>
    ''' 商品検索
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SearchRow()

        ' Builds one 提案入力 row for each distinct product row in SelectedItems and appends it to
        ' TeianList.
        Dim dtDisti As DataTable = Nothing

        Dim sColNms() As String = Nothing
        Dim drTeian As dsDao.提案入力Row = Nothing
        Dim decTemp As Decimal = 0

        ' ReDim with 24 gives 25 slots, indexes 0 to 24, one for each column taken from
        ' SelectedItems.
        ReDim sColNms(24)
        sColNms(0) = moModel.SelectedItems.取引先型番Column.ColumnName
        sColNms(1) = moModel.SelectedItems.カラー_サイズColumn.ColumnName
        sColNms(2) = moModel.SelectedItems.発注単位入数Column.ColumnName
        sColNms(3) = moModel.SelectedItems.売単価Column.ColumnName
        sColNms(4) = moModel.SelectedItems.商品名称Column.ColumnName
        sColNms(5) = moModel.SelectedItems.商品コード_ＧＴＩＮColumn.ColumnName
        sColNms(6) = moModel.SelectedItems.原単価Column.ColumnName
        sColNms(7) = moModel.SelectedItems.取引条件コードColumn.ColumnName
        sColNms(8) = moModel.SelectedItems.百貨店商品コードColumn.ColumnName
        sColNms(9) = moModel.SelectedItems.百貨店補助コードColumn.ColumnName
        sColNms(10) = moModel.SelectedItems.メーカーカラーコードColumn.ColumnName
        sColNms(11) = moModel.SelectedItems.メーカーサイズコードColumn.ColumnName
        sColNms(12) = moModel.SelectedItems.商品名称半角カナColumn.ColumnName
        sColNms(13) = moModel.SelectedItems.発注単位数Column.ColumnName
        sColNms(14) = moModel.SelectedItems.標準カラーコードColumn.ColumnName
        sColNms(15) = moModel.SelectedItems.カラー名称Column.ColumnName
        sColNms(16) = moModel.SelectedItems.カラー名称半角カナColumn.ColumnName
        sColNms(17) = moModel.SelectedItems.共通サイズコードColumn.ColumnName
        sColNms(18) = moModel.SelectedItems.サイズ名称Column.ColumnName
        sColNms(19) = moModel.SelectedItems.サイズ名称半角カナColumn.ColumnName
        sColNms(20) = moModel.SelectedItems.原価率Column.ColumnName
        sColNms(21) = moModel.SelectedItems.原価入力区分Column.ColumnName
        sColNms(22) = moModel.SelectedItems.原価算出区分Column.ColumnName
        sColNms(23) = moModel.SelectedItems.型番コードColumn.ColumnName
        sColNms(24) = moModel.SelectedItems.取引先型番補助Column.ColumnName

        ' ToTable with distinct set to True keeps only the listed columns and drops rows that
        ' match in all 25, so the same product picked twice yields one row; SelectedItems must not
        ' be Nothing here.
        dtDisti = moModel.SelectedItems.DefaultView.ToTable("dtDist", True, sColNms)

        ' Rows are appended to the existing list, and the list is recreated only if it was set to
        ' Nothing; rows already there are not compared with the new ones.
        If moModel.TeianList Is Nothing Then
            moModel.TeianList = New dsDao.提案入力DataTable
        End If

        For Each drSelect As DataRow In dtDisti.Rows

            drTeian = moModel.TeianList.New提案入力Row()

            ' Item(...).ToString() turns DBNull into an empty string, so missing text columns
            ' become "" rather than null.
            drTeian.型番 = drSelect.Item("取引先型番").ToString()
            drTeian.型番補助 = drSelect.Item("取引先型番補助").ToString()
            drTeian.表示用_型番 = drSelect.Item("型番コード").ToString()

            drTeian.カラーサイズ = drSelect.Item("カラー_サイズ").ToString()
            ' TryParse sets decTemp to 0 when the text is empty or not a number, so the reused
            ' variable never carries over the previous column's value.
            Decimal.TryParse(drSelect.Item("発注単位入数").ToString(), decTemp)
            drTeian.発注単位入数 = decTemp

            drTeian.ＪＡＮ = drSelect.Item("商品コード_ＧＴＩＮ").ToString()
            Decimal.TryParse(drSelect.Item("売単価").ToString(), decTemp)
            drTeian.売単価 = decTemp

            drTeian.商品名称 = drSelect.Item("商品名称").ToString()
            Decimal.TryParse(drSelect.Item("原単価").ToString(), decTemp)
            drTeian.原単価 = decTemp

            drTeian.取引条件コード = drSelect.Item("取引条件コード").ToString()

            drTeian.百貨店商品コード = drSelect.Item("百貨店商品コード").ToString()
            drTeian.百貨店商品補助コード = drSelect.Item("百貨店補助コード").ToString()

            drTeian.標準カラーコード = drSelect.Item("標準カラーコード").ToString()
            drTeian.メーカーカラーコード = drSelect.Item("メーカーカラーコード").ToString()
            drTeian.共通サイズコード = drSelect.Item("共通サイズコード").ToString()
            drTeian.メーカーサイズコード = drSelect.Item("メーカーサイズコード").ToString()

            drTeian.商品名称 = drSelect.Item("商品名称").ToString()
            drTeian.商品名称半角カナ = drSelect.Item("商品名称半角カナ").ToString()

            Decimal.TryParse(drSelect.Item("発注単位数").ToString(), decTemp)
            drTeian.発注単位数 = decTemp

            drTeian.カラー名称 = drSelect.Item("カラー名称").ToString()
            drTeian.カラー名称半角カナ = drSelect.Item("カラー名称半角カナ").ToString()

            drTeian.サイズ名称 = drSelect.Item("サイズ名称").ToString()
            drTeian.サイズ名称半角カナ = drSelect.Item("サイズ名称半角カナ").ToString()

            drTeian.原価入力区分 = drSelect.Item("原価入力区分").ToString()
            drTeian.原価算出区分 = drSelect.Item("原価算出区分").ToString()

            Decimal.TryParse(drSelect.Item("原価率").ToString(), decTemp)
            drTeian.原価率 = decTemp

            moModel.TeianList.Add提案入力Row(drTeian)

        Next drSelect

    End Sub

End Class
