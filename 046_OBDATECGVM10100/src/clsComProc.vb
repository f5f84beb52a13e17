Option Explicit On

''' <summary>
'''    クラス名: clsComProc
'''    説明    : 商品登録の共通処理（JAN コードの作成、登録済みの型番・JAN の確認）
''' </summary>
Public Class clsComProc

    ''' <summary>JAN コード（GTIN-13）の桁数</summary>
    Public Const C_JAN桁数 As Integer = 13

    ''' <summary>
    ''' JAN メーカーコードとアイテムコードから、チェックデジット付きの JAN コード（13桁）を作る
    ''' </summary>
    ''' <param name="pstrMakerCd">JAN メーカーコード</param>
    ''' <param name="pstrItemCd">アイテムコード（メーカーコードと合わせて12桁）</param>
    ''' <returns>JAN コード。桁数が合わないか数字以外を含む場合は String.Empty</returns>
    Public Shared Function pfCreateJAN(ByVal pstrMakerCd As String, ByVal pstrItemCd As String) As String
        ' Nulls become empty strings and both parts are trimmed before joining, so a maker code of
        ' "4901234" and an item code of "56789" give the 12-digit body "490123456789". Any other
        ' combined length returns String.Empty.
        Dim strBody As String = If(pstrMakerCd, String.Empty).Trim & If(pstrItemCd, String.Empty).Trim
        ' Weighted digit sum. It accumulates in the loop and feeds the check digit on the return
        ' line.
        Dim intSum As Integer = 0

        ' Only a 12-digit body is accepted, because the check digit supplies the 13th.
        If strBody.Length <> C_JAN桁数 - 1 Then Return String.Empty
        For i As Integer = 0 To strBody.Length - 1
            ' Char.IsDigit also accepts non-ASCII Unicode digits, and all of those have code
            ' points above "9"c. The second test therefore limits the body to ASCII 0-9, and any
            ' other character returns String.Empty.
            If Not Char.IsDigit(strBody(i)) OrElse strBody(i) > "9"c Then Return String.Empty
            '左から奇数桁は1倍、偶数桁は3倍
            intSum += (AscW(strBody(i)) - AscW("0"c)) * If(i Mod 2 = 0, 1, 3)
        Next
        ' Mod binds tighter than subtraction, so this is 10 - (sum Mod 10), taken Mod 10 again so
        ' that a sum ending in 0 gives digit 0 and not 10. For body 490123456789 the weighted sum
        ' is 126, which gives 10 - 6 = 4 and the JAN 4901234567894.
        Return strBody & ((10 - intSum Mod 10) Mod 10).ToString
    End Function

    ''' <summary>
    ''' 商品マスタ（単品）に JAN が登録済みか
    ''' </summary>
    Public Shared Function pfExsistJAN(ByVal pstrJAN As String) As Boolean
        ' Each call builds its own connection from the configured DB connection string. The data
        ' adapter's Fill opens and closes it around the query.
        Dim oCon As New System.Data.OleDb.OleDbConnection(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
        ' OleDb binds "?" placeholders by position, not by name. The single parameter added below
        ' fills this one placeholder, and its "@JAN" name has no effect on binding.
        Dim oDat As New System.Data.OleDb.OleDbDataAdapter("SELECT 商品コード_ＧＴＩＮ FROM 商品マスタ_カタログ_単品 WHERE 商品コード_ＧＴＩＮ = ?", oCon)
        Dim oTbl As New DataTable

        ' A null JAN is sent as an empty string, so the query runs and simply looks for that
        ' value.
        oDat.SelectCommand.Parameters.AddWithValue("@JAN", If(pstrJAN, String.Empty))
        oDat.Fill(oTbl)
        ' Any matching row counts as registered, including duplicates.
        Return oTbl.Rows.Count <> 0
    End Function

    ''' <summary>
    ''' 商品マスタ（型番）に型番が登録済みか
    ''' </summary>
    Public Shared Function pfExsistKataban(ByVal pstrKataban As String) As Boolean
        ' The lookup is done by the table adapter's GetDataBy, keyed on the given model number
        ' (型番).
        Dim oTa As New dsSyohinMstDaoTableAdapters.商品マスタ_カタログ_型番TableAdapter
        ' The result is True as soon as GetDataBy returns at least one row.
        Return oTa.GetDataBy(pstrKataban).Rows.Count <> 0
    End Function

End Class
