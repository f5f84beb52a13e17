' Checks whether a code is present in the GTIN column of the single-item catalog table. It binds
' the argument to one positional parameter and runs a SELECT on the configured OleDb connection.
' It returns True when the filled DataSet holds at least one row.
Option Strict On
Option Explicit On

Imports System.Text

''' <summary>
'''    クラス名: clsComProc
''' </summary>
Public Class clsComProc


    ''' <summary>
    ''' 商品マスター（単品）からの抽出
    ''' </summary>
    Public Shared Function pfExsistJAN(ByVal pstrJAN As String) As Boolean

        Dim Sql As StringBuilder = New StringBuilder
        Dim dtTable As DataSet
        Dim strSQL As String = String.Empty
        Dim ConStr As String = String.Empty
        pfExsistJAN = False
        Sql.Append("SELECT        商品コード_ＧＴＩＮ ")
        Sql.Append("FROM(商品マスタ_カタログ_単品) ")
        Sql.Append("WHERE           商品コード_ＧＴＩＮ = ?")

        '接続文字列

        strSQL = Sql.ToString
        ConStr = OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列()

        Dim oleCon As New System.Data.OleDb.OleDbConnection(ConStr)
        Dim oleDat As New System.Data.OleDb.OleDbDataAdapter(strSQL, oleCon)
        ' OleDb matches parameters by position, so the @JAN name is not used in the query; a
        ' Nothing argument is sent as an empty string instead.
        oleDat.SelectCommand.Parameters.AddWithValue("@JAN", If(pstrJAN, String.Empty))
        dtTable = New DataSet

        ' Fill opens and closes the connection itself when it is not already open.
        oleDat.Fill(dtTable)

        If CInt(dtTable.Tables(0).Rows.Count) <> 0 Then
            pfExsistJAN = True
        Else
            pfExsistJAN = False
        End If

    End Function

End Class
