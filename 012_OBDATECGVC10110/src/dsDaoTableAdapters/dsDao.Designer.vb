Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters

    '''<summary>
    '''「店舗選択テーブル」テーブルアダプタ（百貨店情報マスタの店舗）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class 店舗選択テーブルTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
            End Set
        End Property

        '''<summary>
        '''百貨店企業ＧＬＮの店舗を店舗コード順に取得する（選択なし、品番数 1）
        '''</summary>
        Public Overloads Overridable Function FillByDept(ByVal dataTable As dsDao.店舗選択テーブルDataTable, ByVal p百貨店企業ＧＬＮ As String) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand("SELECT False AS 選択, 百貨店店舗ＧＬＮ, 百貨店店舗コード AS 店舗コード, 百貨店店舗名 AS 店舗名称, 1 AS 品番数 FROM 百貨店情報マスタ WHERE 百貨店企業ＧＬＮ = ? ORDER BY 百貨店店舗コード", Me.Connection)
            loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value)))
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(loCmd)
            dataTable.Clear()
            Return loAdapter.Fill(dataTable)
        End Function

    End Class

End Namespace
