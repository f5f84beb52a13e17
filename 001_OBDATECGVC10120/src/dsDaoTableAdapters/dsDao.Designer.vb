Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters

    '''<summary>
    '''「店舗選択テーブル」テーブルアダプタ（コピー先になる店舗）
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
        '''百貨店企業ＧＬＮの店舗のうち、コピー元の店舗を除き、同じ品別番号を持つ店舗を店舗コード順に取得する（選択なし）
        '''</summary>
        Public Overloads Overridable Function FillByDeptTenHin(ByVal dataTable As dsDao.店舗選択テーブルDataTable, ByVal p百貨店企業ＧＬＮ As String, ByVal p百貨店店舗ＧＬＮ As String, ByVal p品別番号 As String) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand("SELECT False AS 選択, H.百貨店店舗ＧＬＮ, H.百貨店店舗コード AS 店舗コード, H.百貨店店舗名 AS 店舗名称" & _
                " FROM 百貨店情報マスタ AS H INNER JOIN 品別番号マスタ AS B ON (B.百貨店企業ＧＬＮ = H.百貨店企業ＧＬＮ AND B.百貨店店舗ＧＬＮ = H.百貨店店舗ＧＬＮ)" & _
                " WHERE H.百貨店企業ＧＬＮ = ? AND H.百貨店店舗ＧＬＮ <> ? AND B.品別番号 = ? ORDER BY H.百貨店店舗コード", Me.Connection)
            loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value)))
            loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(CObj(p百貨店店舗ＧＬＮ), Global.System.DBNull.Value)))
            loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", If(CObj(p品別番号), Global.System.DBNull.Value)))
            dataTable.Clear()
            Return New Global.System.Data.OleDb.OleDbDataAdapter(loCmd).Fill(dataTable)
        End Function

    End Class

End Namespace
