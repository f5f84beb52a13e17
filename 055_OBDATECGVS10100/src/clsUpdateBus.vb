' Saves the model to four tables through one clsMultiTblUpdater, then refreshes the model's
' printer, tax rate and retention properties from SystemSetteiList. Each table adapter gets the
' model so its SQL-building methods can draw on it. The JAN table is registered with delete and
' insert builders, the settings and company tables with update-and-insert pairs, and the
' department store table with an update builder only. The refresh runs only after CsExecuteUpdate
' returns.
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.DBUtil
''' <summary>
''' 企業情報マスタ共通参照後の処理
''' </summary>
''' <remarks></remarks>
Public Class clsUpdateBus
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

        Dim loTaKigyo As New dsDaoTableAdapters.企業情報マスタTableAdapter   '「企業情報マスタ」テーブルアダプタ
        Dim loTaSystem As New dsDaoTableAdapters.システム設定TableAdapter    '「システム設定」テーブルアダプタ
        Dim loTaJan As New dsDaoTableAdapters.ＪＡＮメーカーコードマスタTableAdapter  '「ＪＡＮメーカーコードマスタ」テーブルアダプタ
        Dim loTriHyaka As New dsDaoTableAdapters.百貨店企業マスタTableAdapter   '「百貨店企業マスタ」テーブルアダプタ

        'モデルの格納
        loTaKigyo.Model = moModel
        ' All four adapters receive the same model instance, so every table is built from one set
        ' of screen values.
        loTaSystem.Model = moModel
        loTaJan.Model = moModel
        loTriHyaka.Model = moModel

        ' Collects the builders registered below for CsExecuteUpdate to use.
        Dim oMulti As New clsMultiTblUpdater

        'ＪＡＮメーカーコードマスタ排他
        oMulti.CsAddDeleteList(loTaJan, AddressOf loTaJan.CreateDeleteSQL)
        oMulti.CsAddInsertList(loTaJan, AddressOf loTaJan.CreateInsertSQL)
        'システム設定排他
        oMulti.CsAddUpsertList(loTaSystem, AddressOf loTaSystem.CreateUpdateSQL, AddressOf loTaSystem.CreateInsertSQL)
        '企業情報マスタ排他
        oMulti.CsAddUpsertList(loTaKigyo, AddressOf loTaKigyo.CreateUpdateSQL, AddressOf loTaKigyo.CreateInsertSQL)
        '百貨店企業マスタ排他
        oMulti.CsAddUpdateList(loTriHyaka, AddressOf loTriHyaka.CreateUpdateSQL)

        ' If this throws, the loop below is skipped and the flat properties keep their previous
        ' values.
        oMulti.CsExecuteUpdate()

        ' Example: an entry (税率, 新税率, 10) sets TaxNew to 10. Entries whose category or code
        ' matches no Case are ignored, and if two entries share a category and code, the later one
        ' wins.
        For Each olSystem As clsSystemSettei In moModel.SystemSetteiList
            Select Case olSystem.CategoryName
                Case C_システム設定.プリンタ名
                    Select Case olSystem.Code
                        Case C_システム設定.出荷明細所用
                            moModel.Printer_Shukka = olSystem.Content
                        Case C_システム設定.複写式伝票用
                            moModel.Printer_Fukusha = olSystem.Content
                    End Select
                Case C_システム設定.税率
                    Select Case olSystem.Code
                        Case C_システム設定.現行税率
                            moModel.TaxNow = olSystem.Content
                        Case C_システム設定.新税率
                            moModel.TaxNew = olSystem.Content
                        Case C_システム設定.新税率適用開始日
                            moModel.Tax_Tekiyoubi = olSystem.Content
                    End Select
                Case C_システム設定.保存期間
                    Select Case olSystem.Code
                        Case C_システム設定.伝票データ保存期間
                            moModel.DenpyouDataKeep = olSystem.Content
                        Case C_システム設定.情報系データ保存期間
                            moModel.JouhouDataKeep = olSystem.Content
                    End Select
            End Select
        Next
    End Sub

End Class
