Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.ComponentModel
Imports OBDATEC.FW.DBUtil
Imports System.Text
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.DataAccess

Namespace dsSyohinMstDaoTableAdapters

    Partial Public Class 商品マスタ_カタログ_単品TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.IUpDelInsertable

        Private moUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable

        Private moZeiKbn As String

        <DebuggerNonUserCode()> _
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal 取引先型番 As String, ByVal レシート商品名 As String, ByVal レシート商品名半角カナ As String, ByVal 商品単品名称 As String, ByVal 商品単品名称半角カナ As String, ByVal 標準カラーコード As String, ByVal メーカーカラーコード As String, ByVal カラー名称 As String, ByVal カラー名称半角カナ As String, ByVal 共通サイズコード As String, ByVal メーカーサイズコード As String, ByVal サイズ名称 As String, ByVal サイズ名称半角カナ As String, ByVal 小売指示売単価税抜 As Nullable(Of Decimal), ByVal 小売指示売単価税込 As Nullable(Of Decimal), ByVal メーカー希望小売価格税抜_GTIN As Nullable(Of Decimal), ByVal メーカー希望小売価格税込_GTIN As Nullable(Of Decimal), ByVal ＧＴＩＮ原価税抜 As Nullable(Of Decimal), ByVal ＧＴＩＮ原価税込 As Nullable(Of Decimal), ByVal 商品属性_単品_００ As String, ByVal 商品属性_単品_０１ As String, ByVal 商品属性_単品_０２ As String, ByVal 商品属性_単品_０３ As String, ByVal 商品属性_単品_０４ As String, ByVal 商品属性_単品_０５ As String, ByVal 商品属性_単品_０６ As String, ByVal 商品属性_単品_０７ As String, ByVal 商品属性_単品_０８ As String, ByVal 商品属性_単品_０９ As String, ByVal 商品属性_単品_１０ As String, ByVal 商品属性_単品_１１ As String, ByVal 商品属性_単品_１２ As String, ByVal 商品属性_単品_１３ As String, ByVal 商品属性_単品_１４ As String, ByVal 商品属性_単品_１５ As String, ByVal 商品属性_単品_１６ As String, ByVal 商品属性_単品_１７ As String, ByVal 商品属性_単品_１８ As String, ByVal 商品属性_単品_１９ As String, ByVal 初回作成日 As Nullable(Of Date), ByVal 最終更新日 As Nullable(Of Date), ByVal Original_取引先型番 As String, ByVal Original_商品コード_ＧＴＩＮ As String, ByVal Original_レシート商品名 As String, ByVal Original_レシート商品名半角カナ As String, ByVal Original_商品単品名称 As String, ByVal Original_商品単品名称半角カナ As String, ByVal Original_標準カラーコード As String, ByVal Original_メーカーカラーコード As String, ByVal Original_カラー名称 As String, ByVal Original_カラー名称半角カナ As String, ByVal Original_共通サイズコード As String, ByVal Original_メーカーサイズコード As String, ByVal Original_サイズ名称 As String, ByVal Original_サイズ名称半角カナ As String, ByVal Original_小売指示売単価税抜 As Nullable(Of Decimal), ByVal Original_小売指示売単価税込 As Nullable(Of Decimal), ByVal Original_メーカー希望小売価格税抜_GTIN As Nullable(Of Decimal), ByVal Original_メーカー希望小売価格税込_GTIN As Nullable(Of Decimal), ByVal Original_ＧＴＩＮ原価税抜 As Nullable(Of Decimal), ByVal Original_ＧＴＩＮ原価税込 As Nullable(Of Decimal), ByVal Original_商品属性_単品_００ As String, ByVal Original_商品属性_単品_０１ As String, ByVal Original_商品属性_単品_０２ As String, ByVal Original_商品属性_単品_０３ As String, ByVal Original_商品属性_単品_０４ As String, ByVal Original_商品属性_単品_０５ As String, ByVal Original_商品属性_単品_０６ As String, ByVal Original_商品属性_単品_０７ As String, ByVal Original_商品属性_単品_０８ As String, ByVal Original_商品属性_単品_０９ As String, ByVal Original_商品属性_単品_１０ As String, ByVal Original_商品属性_単品_１１ As String, ByVal Original_商品属性_単品_１２ As String, ByVal Original_商品属性_単品_１３ As String, ByVal Original_商品属性_単品_１４ As String, ByVal Original_商品属性_単品_１５ As String, ByVal Original_商品属性_単品_１６ As String, ByVal Original_商品属性_単品_１７ As String, ByVal Original_商品属性_単品_１８ As String, ByVal Original_商品属性_単品_１９ As String, ByVal Original_初回作成日 As Nullable(Of Date), ByVal Original_最終更新日 As Nullable(Of Date)) As Integer

            Return Update(取引先型番, Original_商品コード_ＧＴＩＮ, レシート商品名, レシート商品名半角カナ, 商品単品名称, 商品単品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称, カラー名称半角カナ, 共通サイズコード, メーカーサイズコード, サイズ名称, サイズ名称半角カナ, 小売指示売単価税抜, 小売指示売単価税込, メーカー希望小売価格税抜_GTIN, メーカー希望小売価格税込_GTIN, ＧＴＩＮ原価税抜, ＧＴＩＮ原価税込, 商品属性_単品_００, 商品属性_単品_０１, 商品属性_単品_０２, 商品属性_単品_０３, 商品属性_単品_０４, 商品属性_単品_０５, 商品属性_単品_０６, 商品属性_単品_０７, 商品属性_単品_０８, 商品属性_単品_０９, 商品属性_単品_１０, 商品属性_単品_１１, 商品属性_単品_１２, 商品属性_単品_１３, 商品属性_単品_１４, 商品属性_単品_１５, 商品属性_単品_１６, 商品属性_単品_１７, 商品属性_単品_１８, 商品属性_単品_１９, 初回作成日, 最終更新日, Original_取引先型番, Original_商品コード_ＧＴＩＮ, Original_レシート商品名, Original_レシート商品名半角カナ, Original_商品単品名称, Original_商品単品名称半角カナ, Original_標準カラーコード, Original_メーカーカラーコード, Original_カラー名称, Original_カラー名称半角カナ, Original_共通サイズコード, Original_メーカーサイズコード, Original_サイズ名称, Original_サイズ名称半角カナ, Original_小売指示売単価税抜, Original_小売指示売単価税込, Original_メーカー希望小売価格税抜_GTIN, Original_メーカー希望小売価格税込_GTIN, Original_ＧＴＩＮ原価税抜, Original_ＧＴＩＮ原価税込, Original_商品属性_単品_００, Original_商品属性_単品_０１, Original_商品属性_単品_０２, Original_商品属性_単品_０３, Original_商品属性_単品_０４, Original_商品属性_単品_０５, Original_商品属性_単品_０６, Original_商品属性_単品_０７, Original_商品属性_単品_０８, Original_商品属性_単品_０９, Original_商品属性_単品_１０, Original_商品属性_単品_１１, Original_商品属性_単品_１２, Original_商品属性_単品_１３, Original_商品属性_単品_１４, Original_商品属性_単品_１５, Original_商品属性_単品_１６, Original_商品属性_単品_１７, Original_商品属性_単品_１８, Original_商品属性_単品_１９, Original_初回作成日, Original_最終更新日)

        End Function

        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable)
            moUpdateTbl = poUpdateTbl
        End Sub

        Public Sub setZeikbn(ByVal psZeiKbn As String)
            moZeiKbn = psZeiKbn
        End Sub

        Public Sub DelUpsert(ByVal poUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable, ByVal pZeiKbn As String)

            moUpdateTbl = poUpdateTbl
            moZeiKbn = pZeiKbn

            clsDBUtil.DelUpsert(Me, AddressOf CreateUpdateSQL, AddressOf CreateInsertSQL, AddressOf CreateDeleteSQL)

            moUpdateTbl = Nothing
            moZeiKbn = Nothing

        End Sub

        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateUpdateSQL

            Dim lrowObj As dsSyohinMstDao.商品マスタ_カタログ_単品Row = moUpdateTbl.Item(pintRowNum)
            Dim strNowDate As String = FormatDateTime(Now(), DateFormat.GeneralDate)

            Dim loSb As New StringBuilder()
            loSb.AppendLine("UPDATE 商品マスタ_カタログ_単品")
            loSb.AppendLine("SET")
            loSb.AppendLine("レシート商品名 =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.レシート商品名Column) & ",")
            loSb.AppendLine("レシート商品名半角カナ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.レシート商品名半角カナColumn) & ",")
            loSb.AppendLine("商品単品名称 =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品単品名称Column) & ",")
            loSb.AppendLine("商品単品名称半角カナ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品単品名称半角カナColumn) & ",")
            loSb.AppendLine("標準カラーコード =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.標準カラーコードColumn) & ",")
            loSb.AppendLine("メーカーカラーコード =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.メーカーカラーコードColumn) & ",")
            loSb.AppendLine("カラー名称 =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.カラー名称Column) & ",")
            loSb.AppendLine("カラー名称半角カナ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.カラー名称半角カナColumn) & ",")
            loSb.AppendLine("共通サイズコード =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.共通サイズコードColumn) & ",")
            loSb.AppendLine("メーカーサイズコード =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.メーカーサイズコードColumn) & ",")
            loSb.AppendLine("サイズ名称 =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.サイズ名称Column) & ",")
            loSb.AppendLine("サイズ名称半角カナ=" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.サイズ名称半角カナColumn) & ",")
            If moZeiKbn = "2" Then
                loSb.AppendLine("小売指示売単価税抜 = NULL,")
                loSb.AppendLine("小売指示売単価税込 =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.JAN売価Column) & ",")
            Else
                loSb.AppendLine("小売指示売単価税抜 =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.JAN売価Column) & ",")
                loSb.AppendLine("小売指示売単価税込 = NULL,")
            End If

            loSb.AppendLine("商品属性_単品_００ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_００Column) & ",")
            loSb.AppendLine("商品属性_単品_０１ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０１Column) & ",")
            loSb.AppendLine("商品属性_単品_０２ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０２Column) & ",")
            loSb.AppendLine("商品属性_単品_０３ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０３Column) & ",")
            loSb.AppendLine("商品属性_単品_０４ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０４Column) & ",")
            loSb.AppendLine("商品属性_単品_０５ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０５Column) & ",")
            loSb.AppendLine("商品属性_単品_０６ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０６Column) & ",")
            loSb.AppendLine("商品属性_単品_０７ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０７Column) & ",")
            loSb.AppendLine("商品属性_単品_０８ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０８Column) & ",")
            loSb.AppendLine("商品属性_単品_０９ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０９Column) & ",")
            loSb.AppendLine("商品属性_単品_１０ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１０Column) & ",")
            loSb.AppendLine("商品属性_単品_１１ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１１Column) & ",")
            loSb.AppendLine("商品属性_単品_１２ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１２Column) & ",")
            loSb.AppendLine("商品属性_単品_１３ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１３Column) & ",")
            loSb.AppendLine("商品属性_単品_１４ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１４Column) & ",")
            loSb.AppendLine("商品属性_単品_１５ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１５Column) & ",")
            loSb.AppendLine("商品属性_単品_１６ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１６Column) & ",")
            loSb.AppendLine("商品属性_単品_１７ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１７Column) & ",")
            loSb.AppendLine("商品属性_単品_１８ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１８Column) & ",")
            loSb.AppendLine("商品属性_単品_１９ =" & clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１９Column) & ",")

            loSb.AppendLine("最終更新日 ='" & strNowDate & "'")

            loSb.AppendLine(" WHERE   取引先型番 = '" & Replace(lrowObj.取引先型番, "'", "''") & "' AND ")

            loSb.AppendLine("         商品コード_ＧＴＩＮ = '" & Replace(lrowObj.商品コード_ＧＴＩＮ, "'", "''") & "' ")

            Return loSb.ToString()

        End Function

        Public Function CreateDeleteSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateDeleteSQL

            Dim lrowObj As dsSyohinMstDao.商品マスタ_カタログ_単品Row = moUpdateTbl.Item(pintRowNum)
            Dim loSB As New StringBuilder()

            loSB.AppendLine(" DELETE FROM 商品マスタ_カタログ_単品 ")
            loSB.AppendLine(" WHERE   取引先型番 = '" & Replace(lrowObj.取引先型番, "'", "''") & "' AND ")
            loSB.AppendLine("         商品コード_ＧＴＩＮ = '" & Replace(lrowObj.商品コード_ＧＴＩＮ, "'", "''") & "' ")

            Return loSB.ToString()
        End Function

        Public Function CreateInsertSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateInsertSQL

            Dim lrowObj As dsSyohinMstDao.商品マスタ_カタログ_単品Row = moUpdateTbl.Item(pintRowNum)
            Dim strNowDate As String = FormatDateTime(Now(), DateFormat.GeneralDate)

            Dim loSb As New StringBuilder()
            loSb.AppendLine(" INSERT INTO 商品マスタ_カタログ_単品 ( ")
            loSb.AppendLine(" 取引先型番, ")
            loSb.AppendLine(" 商品コード_ＧＴＩＮ, ")
            loSb.AppendLine(" レシート商品名, ")
            loSb.AppendLine(" レシート商品名半角カナ, ")
            loSb.AppendLine(" 商品単品名称, ")
            loSb.AppendLine(" 商品単品名称半角カナ, ")
            loSb.AppendLine(" 標準カラーコード, ")
            loSb.AppendLine(" メーカーカラーコード, ")
            loSb.AppendLine(" カラー名称, ")
            loSb.AppendLine(" カラー名称半角カナ, ")
            loSb.AppendLine(" 共通サイズコード, ")
            loSb.AppendLine(" メーカーサイズコード, ")
            loSb.AppendLine(" サイズ名称, ")
            loSb.AppendLine(" サイズ名称半角カナ, ")
            loSb.AppendLine(" 小売指示売単価税抜, ")
            loSb.AppendLine(" 小売指示売単価税込, ")
            loSb.AppendLine(" メーカー希望小売価格税抜_GTIN, ")
            loSb.AppendLine(" メーカー希望小売価格税込_GTIN, ")
            loSb.AppendLine(" ＧＴＩＮ原価税抜, ")
            loSb.AppendLine(" ＧＴＩＮ原価税込, ")
            loSb.AppendLine(" 商品属性_単品_００, ")
            loSb.AppendLine(" 商品属性_単品_０１, ")
            loSb.AppendLine(" 商品属性_単品_０２, ")
            loSb.AppendLine(" 商品属性_単品_０３, ")
            loSb.AppendLine(" 商品属性_単品_０４, ")
            loSb.AppendLine(" 商品属性_単品_０５, ")
            loSb.AppendLine(" 商品属性_単品_０６, ")
            loSb.AppendLine(" 商品属性_単品_０７, ")
            loSb.AppendLine(" 商品属性_単品_０８, ")
            loSb.AppendLine(" 商品属性_単品_０９, ")
            loSb.AppendLine(" 商品属性_単品_１０, ")
            loSb.AppendLine(" 商品属性_単品_１１, ")
            loSb.AppendLine(" 商品属性_単品_１２, ")
            loSb.AppendLine(" 商品属性_単品_１３, ")
            loSb.AppendLine(" 商品属性_単品_１４, ")
            loSb.AppendLine(" 商品属性_単品_１５, ")
            loSb.AppendLine(" 商品属性_単品_１６, ")
            loSb.AppendLine(" 商品属性_単品_１７, ")
            loSb.AppendLine(" 商品属性_単品_１８, ")
            loSb.AppendLine(" 商品属性_単品_１９, ")
            loSb.AppendLine(" 初回作成日, ")
            loSb.AppendLine(" 最終更新日) ")
            loSb.AppendLine(" VALUES ( ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.取引先型番Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品コード_ＧＴＩＮColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.レシート商品名Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.レシート商品名半角カナColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品単品名称Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品単品名称半角カナColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.標準カラーコードColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.メーカーカラーコードColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.カラー名称Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.カラー名称半角カナColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.共通サイズコードColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.メーカーサイズコードColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.サイズ名称Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.サイズ名称半角カナColumn) & ", ")
            If moZeiKbn = "2" Then
                loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.小売指示売単価税抜Column) & ", ")
                loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.JAN売価Column) & ", ")
            Else
                loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.JAN売価Column) & ", ")
                loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.小売指示売単価税込Column) & ", ")
            End If
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.メーカー希望小売価格税抜_GTINColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.メーカー希望小売価格税込_GTINColumn) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.ＧＴＩＮ原価税抜Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.ＧＴＩＮ原価税込Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_００Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０１Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０２Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０３Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０４Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０５Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０６Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０７Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０８Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_０９Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１０Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１１Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１２Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１３Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１４Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１５Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１６Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１７Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１８Column) & ", ")
            loSb.AppendLine(clsCommonUtil.C_StrDataGet(lrowObj, moUpdateTbl.商品属性_単品_１９Column) & ", ")
            loSb.AppendLine("'" & strNowDate & "', ")
            loSb.AppendLine("'" & strNowDate & "'")
            loSb.AppendLine(" ) ")

            Return loSb.ToString()
        End Function

        Public Shadows Function BeginTransaction() As System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Transaction = Connection.BeginTransaction()
            Return Transaction
        End Function

        Public Shadows Sub CloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            Connection.Close()
        End Sub

        Public Shadows Sub OpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            Connection.Open()
        End Sub

        Public Shadows Function GetCommand() As System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            Dim loCmd As OleDb.OleDbCommand = MyBase.GetCommand()
            loCmd.Connection = Connection
            Return loCmd
        End Function

        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk

            Dim lrowObj As dsSyohinMstDao.商品マスタ_カタログ_単品Row = CType(moUpdateTbl.Item(pintRowIndex), dsSyohinMstDao.商品マスタ_カタログ_単品Row)

            Return Me.GetDataBy(lrowObj.取引先型番, lrowObj.商品コード_ＧＴＩＮ).Rows.Count

        End Function

        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows

            Return moUpdateTbl.Rows.Count

        End Function


        Public Function GetInputJotaiKbn(ByVal pintRowNum As Integer) As Integer Implements OBDATEC.FW.DBUtil.IUpDelInsertable.GetInputJotaiKbn
            Dim lrowObj As dsSyohinMstDao.商品マスタ_カタログ_単品Row = CType(moUpdateTbl.Item(pintRowNum), dsSyohinMstDao.商品マスタ_カタログ_単品Row)

            Return lrowObj.入力状態区分
        End Function

    End Class

End Namespace
