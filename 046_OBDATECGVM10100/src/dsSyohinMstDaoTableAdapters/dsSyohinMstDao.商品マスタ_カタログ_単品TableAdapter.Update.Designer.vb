Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.DBUtil

Namespace dsSyohinMstDaoTableAdapters

    Partial Public Class 商品マスタ_カタログ_単品TableAdapter
        Inherits Global.OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements ILoopControllable

        Private moTbl As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable

#Region "汎用関数"

        Public Sub SetUpdateTarget(ByVal poUpdateTbl As DataTable)
            moTbl = poUpdateTbl
        End Sub

        Public Sub UpdateInsert(ByVal pdtUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable)

            moTbl = pdtUpdateTbl

            clsDBUtil.Upsert(Me, AddressOf GetUpdateSQL, AddressOf GetInsertSQL)

            moTbl = Nothing

        End Sub

        Public Function GetInsertSQL(ByVal pintRowIndex As Integer) As String

            Dim article As dsSyohinMstDao.商品マスタ_カタログ_単品Row = moTbl(pintRowIndex)

            Dim strNow As String = FormatDateTime(Now, DateFormat.GeneralDate)

            Dim sb As New Text.StringBuilder

            sb.AppendLine(" INSERT INTO 商品マスタ_カタログ_単品 ( ")
            sb.AppendLine(" 取引先型番, ")
            sb.AppendLine(" 商品コード_ＧＴＩＮ, ")
            sb.AppendLine(" レシート商品名, ")
            sb.AppendLine(" レシート商品名半角カナ, ")
            sb.AppendLine(" 商品単品名称, ")
            sb.AppendLine(" 商品単品名称半角カナ, ")
            sb.AppendLine(" 標準カラーコード, ")
            sb.AppendLine(" メーカーカラーコード, ")
            sb.AppendLine(" カラー名称, ")
            sb.AppendLine(" カラー名称半角カナ, ")
            sb.AppendLine(" 共通サイズコード, ")
            sb.AppendLine(" メーカーサイズコード, ")
            sb.AppendLine(" サイズ名称, ")
            sb.AppendLine(" サイズ名称半角カナ, ")
            sb.AppendLine(" 小売指示売単価税抜, ")
            sb.AppendLine(" 小売指示売単価税込, ")
            sb.AppendLine(" メーカー希望小売価格税抜_GTIN, ")
            sb.AppendLine(" メーカー希望小売価格税込_GTIN, ")
            sb.AppendLine(" ＧＴＩＮ原価税抜, ")
            sb.AppendLine(" ＧＴＩＮ原価税込, ")
            sb.AppendLine(" 商品属性_単品_００, ")
            sb.AppendLine(" 商品属性_単品_０１, ")
            sb.AppendLine(" 商品属性_単品_０２, ")
            sb.AppendLine(" 商品属性_単品_０３, ")
            sb.AppendLine(" 商品属性_単品_０４, ")
            sb.AppendLine(" 商品属性_単品_０５, ")
            sb.AppendLine(" 商品属性_単品_０６, ")
            sb.AppendLine(" 商品属性_単品_０７, ")
            sb.AppendLine(" 商品属性_単品_０８, ")
            sb.AppendLine(" 商品属性_単品_０９, ")
            sb.AppendLine(" 商品属性_単品_１０, ")
            sb.AppendLine(" 商品属性_単品_１１, ")
            sb.AppendLine(" 商品属性_単品_１２, ")
            sb.AppendLine(" 商品属性_単品_１３, ")
            sb.AppendLine(" 商品属性_単品_１４, ")
            sb.AppendLine(" 商品属性_単品_１５, ")
            sb.AppendLine(" 商品属性_単品_１６, ")
            sb.AppendLine(" 商品属性_単品_１７, ")
            sb.AppendLine(" 商品属性_単品_１８, ")
            sb.AppendLine(" 商品属性_単品_１９, ")
            sb.AppendLine(" 初回作成日, ")
            sb.AppendLine(" 最終更新日) ")
            sb.AppendLine(" VALUES ( ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.取引先型番Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品コード_ＧＴＩＮColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.レシート商品名Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.レシート商品名半角カナColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品単品名称Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品単品名称半角カナColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.標準カラーコードColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.メーカーカラーコードColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.カラー名称Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.カラー名称半角カナColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.共通サイズコードColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.メーカーサイズコードColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.サイズ名称Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.サイズ名称半角カナColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.小売指示売単価税抜Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.小売指示売単価税込Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.メーカー希望小売価格税抜_GTINColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.メーカー希望小売価格税込_GTINColumn) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.ＧＴＩＮ原価税抜Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.ＧＴＩＮ原価税込Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_００Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_０１Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_０２Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_０３Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_０４Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_０５Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_０６Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_０７Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_０８Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_０９Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１０Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１１Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１２Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１３Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１４Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１５Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１６Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１７Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１８Column) & ", ")
            sb.AppendLine(clsCommonUtil.C_StrDataGet(article, moTbl.商品属性_単品_１９Column) & ", ")
            sb.AppendLine("'" & strNow & "', ")
            sb.AppendLine("'" & strNow & "'")
            sb.AppendLine(" ) ")
            Return sb.ToString
        End Function

        Public Function GetUpdateSQL(ByVal pintRowIndex As Integer) As String

            Dim article As dsSyohinMstDao.商品マスタ_カタログ_単品Row = moTbl(pintRowIndex)

            Const CST_NOWDATE As String = "yyyy/MM/dd"

            Dim sb As New System.Text.StringBuilder

            sb.AppendLine("UPDATE 商品マスタ_カタログ_単品 ")
            sb.AppendLine("SET ")
            sb.AppendLine("取引先型番 = '" & Replace(article.取引先型番, "'", "''") & "'")
            sb.AppendLine(",商品コード_ＧＴＩＮ = '" & Replace(article.商品コード_ＧＴＩＮ, "'", "''") & "'")
            If Not article.Isレシート商品名Null Then
                sb.AppendLine(",レシート商品名 = '" & Replace(article.レシート商品名, "'", "''") & "'")
            End If
            If Not article.IsメーカーカラーコードNull Then
                sb.AppendLine(",メーカーカラーコード = '" & Replace(article.メーカーカラーコード, "'", "''") & "'")
            End If
            If Not article.Isカラー名称Null Then
                sb.AppendLine(",カラー名称 = '" & Replace(article.カラー名称, "'", "''") & "'")
            End If
            If Not article.IsメーカーサイズコードNull Then
                sb.AppendLine(",メーカーサイズコード = '" & Replace(article.メーカーサイズコード, "'", "''") & "'")
            End If
            If Not article.Isサイズ名称Null Then
                sb.AppendLine(",サイズ名称 = '" & Replace(article.サイズ名称, "'", "''") & "'")
            End If
            If Not article.Is小売指示売単価税抜Null Then
                sb.AppendLine(",小売指示売単価税抜 = '" & article.小売指示売単価税抜 & "'")
            End If
            If Not article.Is小売指示売単価税込Null Then
                sb.AppendLine(",小売指示売単価税込 = '" & article.小売指示売単価税込 & "'")
            End If
            sb.AppendLine(",最終更新日 = #" & Now.ToString(CST_NOWDATE) & "#")
            sb.AppendLine(" WHERE 取引先型番 =  '" & Replace(article.取引先型番, "'", "''") & "' AND ")
            sb.AppendLine("       商品コード_ＧＴＩＮ= '" & Replace(article.商品コード_ＧＴＩＮ, "'", "''") & "' ")

            Return sb.ToString

        End Function

        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements ILoopControllable.GetCountByPk

            Dim lobj As dsSyohinMstDao.商品マスタ_カタログ_単品Row = moTbl.Rows(pintRowIndex)

            Return GetDataBy(lobj.取引先型番, lobj.商品コード_ＧＴＩＮ).Rows.Count

        End Function

        Public Function BeginTransaction() As System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Transaction = Connection.BeginTransaction
            Return Transaction
        End Function

        Public Sub CloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            Connection.Close()
        End Sub

        Public Sub OpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            Connection.Open()
        End Sub

        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows

            Return moTbl.Rows.Count

        End Function

        Public Overloads Function GetCommand() As System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand

            Dim lobjCmd As System.Data.OleDb.OleDbCommand

            lobjCmd = MyBase.GetCommand

            lobjCmd.Connection = Connection

            Return lobjCmd

        End Function
#End Region

    End Class

End Namespace
