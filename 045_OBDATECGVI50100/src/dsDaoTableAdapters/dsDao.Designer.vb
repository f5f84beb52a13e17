Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters

    '''<summary>
    '''店頭在庫履歴の共通部分（接続と検索条件）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class 店頭在庫履歴BaseTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property

        '''<summary>トランザクション</summary>
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
            End Set
        End Property

        '''<summary>読み込む前に表を空にするか</summary>
        Public Property ClearBeforeFill() As Boolean = True

        '''<summary>接続・トランザクションを設定したコマンド</summary>
        Protected Function PfCommand(ByVal psSql As String) As Global.System.Data.OleDb.OleDbCommand
            Return New Global.System.Data.OleDb.OleDbCommand(psSql, Me.Connection, Me._transaction)
        End Function

        '''<summary>
        '''百貨店企業ＧＬＮと在庫店舗ＧＬＮ（選択した店舗。未選択は全店舗）の条件をコマンドに加え、WHERE 句を返す
        '''</summary>
        Protected Function PfWhereDeptTenpo(ByVal poCmd As Global.System.Data.OleDb.OleDbCommand, ByVal poModel As clsMainModel) As String
            Dim lsWhere As String = " WHERE 百貨店企業ＧＬＮ = ?"
            poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(poModel.DeptGLN), Global.System.DBNull.Value)))
            If poModel.TenpoList IsNot Nothing AndAlso poModel.TenpoList.Count > 0 Then
                Dim loMarks As New Global.System.Collections.Generic.List(Of String)
                For Each lsTenpo As String In poModel.TenpoList
                    loMarks.Add("?")
                    poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("在庫店舗ＧＬＮ" & loMarks.Count, lsTenpo))
                Next
                lsWhere &= " AND 在庫店舗ＧＬＮ IN (" & String.Join(", ", loMarks) & ")"
            End If
            Return lsWhere
        End Function

        '''<summary>コマンドの結果を表に読み込む</summary>
        Protected Function PfFill(ByVal poCmd As Global.System.Data.OleDb.OleDbCommand, ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(poCmd)
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return loAdapter.Fill(dataTable)
        End Function

    End Class

    '''<summary>
    '''「店頭在庫履歴」テーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 店頭在庫履歴TableAdapter
        Inherits 店頭在庫履歴BaseTableAdapter

        '''<summary>
        '''店頭在庫履歴を取得する（百貨店企業ＧＬＮ・在庫店舗ＧＬＮ・在庫日付、指定があれば品別番号・仕入区分・型番（前方一致））
        '''</summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.店頭在庫履歴DataTable, ByVal poModel As clsMainModel) As Integer
            Dim loCmd As Global.System.Data.OleDb.OleDbCommand = PfCommand(String.Empty)
            Dim lsSql As String = "SELECT * FROM 店頭在庫履歴" & PfWhereDeptTenpo(loCmd, poModel) & " AND 在庫日付 = ?"
            loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("在庫日付", CDate(poModel.ZaikoYMD)))
            If Not String.IsNullOrEmpty(poModel.HinbetsuNo) Then
                lsSql &= " AND 品別番号 = ?"
                loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", poModel.HinbetsuNo))
            End If
            If Not String.IsNullOrEmpty(poModel.ShiireKbn) Then
                lsSql &= " AND 仕入区分 = ?"
                loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入区分", poModel.ShiireKbn))
            End If
            If Not String.IsNullOrEmpty(poModel.Kataban) Then
                lsSql &= " AND 取引先型番 LIKE ?"
                loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先型番", poModel.Kataban & "%"))
            End If
            loCmd.CommandText = lsSql & " ORDER BY 品別番号, 取引先型番, 商品コード_ＧＴＩＮ, 在庫店舗ＧＬＮ"
            Return PfFill(loCmd, dataTable)
        End Function

        '''<summary>
        '''百貨店企業の最新の在庫日付（yyyy/MM/dd。在庫がなければ Nothing）
        '''</summary>
        Public Overridable Function GetMaxZaikoDate(ByVal p百貨店企業ＧＬＮ As String) As Object
            Dim loCmd As Global.System.Data.OleDb.OleDbCommand = PfCommand("SELECT MAX(在庫日付) FROM 店頭在庫履歴 WHERE 百貨店企業ＧＬＮ = ?")
            loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value)))
            Dim lbOpen As Boolean = (Me.Connection.State <> Global.System.Data.ConnectionState.Open)
            If lbOpen Then Me.Connection.Open()
            Try
                Dim loRet As Object = loCmd.ExecuteScalar()
                If loRet Is Nothing OrElse Global.System.Convert.IsDBNull(loRet) Then
                    Return Nothing
                End If
                Return CDate(loRet).ToString("yyyy/MM/dd")
            Finally
                If lbOpen Then Me.Connection.Close()
            End Try
        End Function

    End Class

    '''<summary>
    '''「店頭在庫履歴_仕入」テーブルアダプタ（在庫のある仕入区分）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 店頭在庫履歴_仕入TableAdapter
        Inherits 店頭在庫履歴BaseTableAdapter

        '''<summary>選択した小売・店舗の店頭在庫履歴にある仕入区分を取得する</summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.店頭在庫履歴_仕入DataTable, ByVal poModel As clsMainModel) As Integer
            Dim loCmd As Global.System.Data.OleDb.OleDbCommand = PfCommand(String.Empty)
            loCmd.CommandText = "SELECT DISTINCT 仕入区分 FROM 店頭在庫履歴" & PfWhereDeptTenpo(loCmd, poModel) & " ORDER BY 仕入区分"
            Return PfFill(loCmd, dataTable)
        End Function

    End Class

    '''<summary>
    '''「店頭在庫履歴_品別」テーブルアダプタ（在庫のある品別番号）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 店頭在庫履歴_品別TableAdapter
        Inherits 店頭在庫履歴BaseTableAdapter

        '''<summary>選択した小売・店舗の店頭在庫履歴にある品別番号を取得する</summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.店頭在庫履歴_品別DataTable, ByVal poModel As clsMainModel) As Integer
            Dim loCmd As Global.System.Data.OleDb.OleDbCommand = PfCommand(String.Empty)
            loCmd.CommandText = "SELECT DISTINCT 品別番号 FROM 店頭在庫履歴" & PfWhereDeptTenpo(loCmd, poModel) & " ORDER BY 品別番号"
            Return PfFill(loCmd, dataTable)
        End Function

    End Class

End Namespace
