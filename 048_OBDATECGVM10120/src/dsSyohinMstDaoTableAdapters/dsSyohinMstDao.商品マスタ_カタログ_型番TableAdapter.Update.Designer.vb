Option Strict Off
Option Explicit On

Namespace dsSyohinMstDaoTableAdapters
    
    Partial Public Class 商品マスタ_カタログ_型番TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable

        '''<summary>
        '''処理対象データテーブルの定義
        '''</summary>
        Private moUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable
        
        
        '''<summary>
        '''Update を表します。
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal 取引先型番補助 As String, ByVal グループ As String, ByVal 商品名称 As String, ByVal 商品名称半角カナ As String, ByVal 取引先型番名称 As String, ByVal 製造元企業ＧＬＮ As String, ByVal 商品管理区分 As String, ByVal プロパー_セール区分 As String, ByVal 展開予定開始日 As Global.System.Nullable(Of Date), ByVal 展開予定終了日 As Global.System.Nullable(Of Date), ByVal 展開年度 As String, ByVal メーカー希望小売価格税抜_スタイル As Global.System.Nullable(Of Decimal), ByVal メーカー希望小売価格税込_スタイル As Global.System.Nullable(Of Decimal), ByVal シーズンコード As String, ByVal メーカーブランド As String, ByVal 商品カテゴリー As String, ByVal 商品標準分類コード As String, ByVal 素材１ As String, ByVal 素材２ As String, ByVal 原産国 As String, ByVal 商品属性_スタイル_００ As String, ByVal 商品属性_スタイル_０１ As String, ByVal 商品属性_スタイル_０２ As String, ByVal 商品属性_スタイル_０３ As String, ByVal 商品属性_スタイル_０４ As String, ByVal 商品属性_スタイル_０５ As String, ByVal 商品属性_スタイル_０６ As String, ByVal 商品属性_スタイル_０７ As String, ByVal 商品属性_スタイル_０８ As String, ByVal 商品属性_スタイル_０９ As String, ByVal 商品属性_スタイル_１０ As String, ByVal 商品属性_スタイル_１１ As String, ByVal 商品属性_スタイル_１２ As String, ByVal 商品属性_スタイル_１３ As String, ByVal 商品属性_スタイル_１４ As String, ByVal 商品属性_スタイル_１５ As String, ByVal 商品属性_スタイル_１６ As String, ByVal 商品属性_スタイル_１７ As String, ByVal 商品属性_スタイル_１８ As String, ByVal 商品属性_スタイル_１９ As String, ByVal 税区分 As String, ByVal 税率 As Global.System.Nullable(Of Decimal), ByVal 有効日 As Global.System.Nullable(Of Date), ByVal 削除予定日 As Global.System.Nullable(Of Date), ByVal 発注単位入数 As Global.System.Nullable(Of Integer), ByVal 発注単位数 As Global.System.Nullable(Of Integer), ByVal 最小発注単位 As Global.System.Nullable(Of Integer), ByVal 納入形態 As String, ByVal 初回作成日 As Global.System.Nullable(Of Date), ByVal 最終更新日 As Global.System.Nullable(Of Date), ByVal Original_取引先型番 As String, ByVal Original_取引先型番補助 As String, ByVal Original_グループ As String, ByVal Original_商品名称 As String, ByVal Original_商品名称半角カナ As String, ByVal Original_取引先型番名称 As String, ByVal Original_製造元企業ＧＬＮ As String, ByVal Original_商品管理区分 As String, ByVal Original_プロパー_セール区分 As String, ByVal Original_展開予定開始日 As Global.System.Nullable(Of Date), ByVal Original_展開予定終了日 As Global.System.Nullable(Of Date), ByVal Original_展開年度 As String, ByVal Original_メーカー希望小売価格税抜_スタイル As Global.System.Nullable(Of Decimal), ByVal Original_メーカー希望小売価格税込_スタイル As Global.System.Nullable(Of Decimal), ByVal Original_シーズンコード As String, ByVal Original_メーカーブランド As String, ByVal Original_商品カテゴリー As String, ByVal Original_商品標準分類コード As String, ByVal Original_素材１ As String, ByVal Original_素材２ As String, ByVal Original_原産国 As String, ByVal Original_商品属性_スタイル_００ As String, ByVal Original_商品属性_スタイル_０１ As String, ByVal Original_商品属性_スタイル_０２ As String, ByVal Original_商品属性_スタイル_０３ As String, ByVal Original_商品属性_スタイル_０４ As String, ByVal Original_商品属性_スタイル_０５ As String, ByVal Original_商品属性_スタイル_０６ As String, ByVal Original_商品属性_スタイル_０７ As String, ByVal Original_商品属性_スタイル_０８ As String, ByVal Original_商品属性_スタイル_０９ As String, ByVal Original_商品属性_スタイル_１０ As String, ByVal Original_商品属性_スタイル_１１ As String, ByVal Original_商品属性_スタイル_１２ As String, ByVal Original_商品属性_スタイル_１３ As String, ByVal Original_商品属性_スタイル_１４ As String, ByVal Original_商品属性_スタイル_１５ As String, ByVal Original_商品属性_スタイル_１６ As String, ByVal Original_商品属性_スタイル_１７ As String, ByVal Original_商品属性_スタイル_１８ As String, ByVal Original_商品属性_スタイル_１９ As String, ByVal Original_税区分 As String, ByVal Original_税率 As Global.System.Nullable(Of Decimal), ByVal Original_有効日 As Global.System.Nullable(Of Date), ByVal Original_削除予定日 As Global.System.Nullable(Of Date), ByVal Original_発注単位入数 As Global.System.Nullable(Of Integer), ByVal Original_発注単位数 As Global.System.Nullable(Of Integer), ByVal Original_最小発注単位 As Global.System.Nullable(Of Integer), ByVal Original_納入形態 As String, ByVal Original_初回作成日 As Global.System.Nullable(Of Date), ByVal Original_最終更新日 As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_取引先型番, 取引先型番補助, グループ, 商品名称, 商品名称半角カナ, 取引先型番名称, 製造元企業ＧＬＮ, 商品管理区分, プロパー_セール区分, 展開予定開始日, 展開予定終了日, 展開年度, メーカー希望小売価格税抜_スタイル, メーカー希望小売価格税込_スタイル, シーズンコード, メーカーブランド, 商品カテゴリー, 商品標準分類コード, 素材１, 素材２, 原産国, 商品属性_スタイル_００, 商品属性_スタイル_０１, 商品属性_スタイル_０２, 商品属性_スタイル_０３, 商品属性_スタイル_０４, 商品属性_スタイル_０５, 商品属性_スタイル_０６, 商品属性_スタイル_０７, 商品属性_スタイル_０８, 商品属性_スタイル_０９, 商品属性_スタイル_１０, 商品属性_スタイル_１１, 商品属性_スタイル_１２, 商品属性_スタイル_１３, 商品属性_スタイル_１４, 商品属性_スタイル_１５, 商品属性_スタイル_１６, 商品属性_スタイル_１７, 商品属性_スタイル_１８, 商品属性_スタイル_１９, 税区分, 税率, 有効日, 削除予定日, 発注単位入数, 発注単位数, 最小発注単位, 納入形態, 初回作成日, 最終更新日, Original_取引先型番, Original_取引先型番補助, Original_グループ, Original_商品名称, Original_商品名称半角カナ, Original_取引先型番名称, Original_製造元企業ＧＬＮ, Original_商品管理区分, Original_プロパー_セール区分, Original_展開予定開始日, Original_展開予定終了日, Original_展開年度, Original_メーカー希望小売価格税抜_スタイル, Original_メーカー希望小売価格税込_スタイル, Original_シーズンコード, Original_メーカーブランド, Original_商品カテゴリー, Original_商品標準分類コード, Original_素材１, Original_素材２, Original_原産国, Original_商品属性_スタイル_００, Original_商品属性_スタイル_０１, Original_商品属性_スタイル_０２, Original_商品属性_スタイル_０３, Original_商品属性_スタイル_０４, Original_商品属性_スタイル_０５, Original_商品属性_スタイル_０６, Original_商品属性_スタイル_０７, Original_商品属性_スタイル_０８, Original_商品属性_スタイル_０９, Original_商品属性_スタイル_１０, Original_商品属性_スタイル_１１, Original_商品属性_スタイル_１２, Original_商品属性_スタイル_１３, Original_商品属性_スタイル_１４, Original_商品属性_スタイル_１５, Original_商品属性_スタイル_１６, Original_商品属性_スタイル_１７, Original_商品属性_スタイル_１８, Original_商品属性_スタイル_１９, Original_税区分, Original_税率, Original_有効日, Original_削除予定日, Original_発注単位入数, Original_発注単位数, Original_最小発注単位, Original_納入形態, Original_初回作成日, Original_最終更新日)
        End Function

#Region "追加フォーマット"

        ''' <summary>
        ''' 更新処理対象のデータテーブル設定
        ''' </summary>
        Sub SetUpdateTarget(ByVal poUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable)
            moUpdateTbl = poUpdateTbl
        End Sub

        ''' <summary>
        ''' 更新対象テーブルのUPDATE文を取得する
        ''' </summary>
        Public Function getUpdateSQL(ByVal pintRowIndex As Integer) As String
            Dim drw As dsSyohinMstDao.商品マスタ_カタログ_型番Row
            drw = Me.moUpdateTbl(pintRowIndex)
            Dim strTime As String = FormatDateTime(Now, DateFormat.GeneralDate)
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("UPDATE 商品マスタ_カタログ_型番 ")
            sb.AppendLine(" SET ")
            sb.AppendLine("取引先型番補助 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.取引先型番補助Column) & ",")
            sb.AppendLine("グループ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.グループColumn) & ",")
            sb.AppendLine("商品名称 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品名称Column) & ",")
            sb.AppendLine("商品名称半角カナ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品名称半角カナColumn) & ",")
            sb.AppendLine("取引先型番名称 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.取引先型番名称Column) & ",")
            sb.AppendLine("製造元企業ＧＬＮ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.製造元企業ＧＬＮColumn) & ",")
            sb.AppendLine("商品管理区分 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品管理区分Column) & ",")
            sb.AppendLine("プロパー_セール区分 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.プロパー_セール区分Column) & ",")
            sb.AppendLine("展開予定開始日 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.展開予定開始日Column) & ",")
            sb.AppendLine("展開予定終了日 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.展開予定終了日Column) & ",")
            sb.AppendLine("展開年度 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.展開年度Column) & ",")
            sb.AppendLine("メーカー希望小売価格税抜_スタイル =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.メーカー希望小売価格税抜_スタイルColumn) & ",")
            sb.AppendLine("メーカー希望小売価格税込_スタイル =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.メーカー希望小売価格税込_スタイルColumn) & ",")
            sb.AppendLine("シーズンコード =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.シーズンコードColumn) & ",")
            sb.AppendLine("メーカーブランド =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.メーカーブランドColumn) & ",")
            sb.AppendLine("商品カテゴリー =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品カテゴリーColumn) & ",")
            sb.AppendLine("商品標準分類コード =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品標準分類コードColumn) & ",")
            sb.AppendLine("素材１ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.素材１Column) & ",")
            sb.AppendLine("素材２ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.素材２Column) & ",")
            sb.AppendLine("原産国 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.原産国Column) & ",")
            sb.AppendLine("商品属性_スタイル_００ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_００Column) & ",")
            sb.AppendLine("商品属性_スタイル_０１ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_０１Column) & ",")
            sb.AppendLine("商品属性_スタイル_０２ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_０２Column) & ",")
            sb.AppendLine("商品属性_スタイル_０３ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_０３Column) & ",")
            sb.AppendLine("商品属性_スタイル_０４ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_０４Column) & ",")
            sb.AppendLine("商品属性_スタイル_０５ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_０５Column) & ",")
            sb.AppendLine("商品属性_スタイル_０６ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_０６Column) & ",")
            sb.AppendLine("商品属性_スタイル_０７ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_０７Column) & ",")
            sb.AppendLine("商品属性_スタイル_０８ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_０８Column) & ",")
            sb.AppendLine("商品属性_スタイル_０９ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_０９Column) & ",")
            sb.AppendLine("商品属性_スタイル_１０ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１０Column) & ",")
            sb.AppendLine("商品属性_スタイル_１１ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１１Column) & ",")
            sb.AppendLine("商品属性_スタイル_１２ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１２Column) & ",")
            sb.AppendLine("商品属性_スタイル_１３ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１３Column) & ",")
            sb.AppendLine("商品属性_スタイル_１４ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１４Column) & ",")
            sb.AppendLine("商品属性_スタイル_１５ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１５Column) & ",")
            sb.AppendLine("商品属性_スタイル_１６ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１６Column) & ",")
            sb.AppendLine("商品属性_スタイル_１７ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１７Column) & ",")
            sb.AppendLine("商品属性_スタイル_１８ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１８Column) & ",")
            sb.AppendLine("商品属性_スタイル_１９ =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.商品属性_スタイル_１９Column) & ",")
            sb.AppendLine("税区分 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.税区分Column) & ",")
            sb.AppendLine("税率 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.税率Column) & ",")
            sb.AppendLine("有効日 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.有効日Column) & ",")
            sb.AppendLine("削除予定日 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.削除予定日Column) & ",")
            sb.AppendLine("発注単位入数 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.発注単位入数Column) & ",")
            sb.AppendLine("発注単位数 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.発注単位数Column) & ",")
            sb.AppendLine("最小発注単位 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.最小発注単位Column) & ",")
            sb.AppendLine("納入形態 =" & OBDATEC.FW.CommonProc.clsCommonUtil.C_StrDataGet(drw, Me.moUpdateTbl.納入形態Column) & ",")
            sb.AppendLine("最終更新日 ='" & strTime & "'")
            sb.AppendLine(" WHERE   取引先型番 = '" & Replace(drw.取引先型番, "'", "''") & "' ")
            Return sb.ToString
        End Function

        ''' <summary>
        ''' 存在チェック用件数取得
        ''' </summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Dim drw As dsSyohinMstDao.商品マスタ_カタログ_型番Row
            drw = Me.moUpdateTbl.Rows(pintRowIndex)
            Return Me.GetDataBy(drw.取引先型番).Rows.Count
        End Function

        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return Me.moUpdateTbl.Rows.Count
        End Function

        Public Function BeginTransaction() As System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Transaction = Me.Connection.BeginTransaction
            Return Transaction
        End Function

        Public Sub CloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            Me.Connection.Close()
        End Sub

        Public Sub OpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            Me.Connection.Open()
        End Sub

        ''' <summary>
        ''' Connection　を設定コマンドを取得する。
        ''' </summary>
        ''' <returns>System.Data.OleDb.OleDbCommand を返します。</returns>
        Public Overloads Function GetCommand() As System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            Dim valCmd As System.Data.OleDb.OleDbCommand = MyBase.GetCommand()
            valCmd.Connection = Me.Connection
            Return valCmd
        End Function

#End Region
        
    End Class
    
End Namespace
