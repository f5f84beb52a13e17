Option Strict Off
Option Explicit On

'******************************************************************************
'*  環境設定のテーブルアダプタ
'*  更新 SQL は clsMultiTblUpdater が行ごとに呼ぶ（1行 = モデルの1件）。値は文字列リテラル（' は二重）で埋め込む。
'******************************************************************************
Namespace dsDaoTableAdapters
    
    '''<summary>SQL 文字列の編集</summary>
    Friend NotInheritable Class C_SQL
        Private Sub New()
        End Sub
        '''<summary>文字列を SQL のリテラルにする（Nothing は NULL）</summary>
        Friend Shared Function Str(ByVal psVal As String) As String
            If psVal Is Nothing Then Return "NULL"
            Return "'" & psVal.Replace("'", "''") & "'"
        End Function
    End Class
    
    '''<summary>
    '''「企業情報マスタ」テーブルアダプタ（モデルの仕入企業を1行として登録・更新する）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 企業情報マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable
        
        '''<summary>更新対象のモデル</summary>
        Private moModel As clsMainModel = Nothing
        
        '''<summary>更新対象のモデル</summary>
        Public Property Model() As clsMainModel
            Get
                Return moModel
            End Get
            Set(ByVal value As clsMainModel)
                moModel = value
            End Set
        End Property
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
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
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列()
        End Sub
        
        '''<summary>SQL（? に値を順に渡す）の結果を返す</summary>
        Private Function PfGetData(ByVal psSql As String, ByVal ParamArray poValues() As Object) As Global.System.Data.DataTable
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(psSql, Me.Connection)
            Dim loTable As New Global.System.Data.DataTable
            For liIdx As Integer = 0 To poValues.Length - 1
                loAdapter.SelectCommand.Parameters.AddWithValue("p" & liIdx.ToString(), If(poValues(liIdx), Global.System.DBNull.Value))
            Next
            If Me.Connection.State = Global.System.Data.ConnectionState.Open Then
                loAdapter.SelectCommand.Transaction = Me._transaction
            End If
            loAdapter.Fill(loTable)
            Return loTable
        End Function
        
        Private Sub PsOpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            MyBase.OpenConnection()
        End Sub
        
        Private Sub PsCloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            MyBase.CloseConnection()
        End Sub
        
        Private Function PfBeginTransaction() As Global.System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Return MyBase.BeginTransaction()
        End Function
        
        Private Function PfGetCommand() As Global.System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            Dim loCmd As Global.System.Data.Common.DbCommand = MyBase.GetCommand()
            loCmd.Connection = Me.Connection
            Return loCmd
        End Function
        
        '''<summary>
        '''全件を取得する
        '''</summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As DaoDataSet.企業情報マスタDataTable) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 企業情報マスタ ORDER BY 仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ", Me.Connection)
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function
        
        '''<summary>更新対象の行数（モデルの仕入企業 1件）</summary>
        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return 1
        End Function
        
        '''<summary>更新前の仕入企業ＧＬＮ・事業所ＧＬＮ（未設定なら画面の値）</summary>
        Private Sub PsGetKey(ByRef psGLN As String, ByRef psJGLN As String)
            psGLN = If(String.IsNullOrEmpty(moModel.ShiirekigyoGLN_Before), moModel.ShiirekigyoGLN, moModel.ShiirekigyoGLN_Before)
            psJGLN = If(String.IsNullOrEmpty(moModel.ShiirekigyoGLN_Before), moModel.Shiirekigyo_J_GLN, moModel.Shiirekigyo_J_GLN_Before)
        End Sub
        
        '''<summary>DB 上の件数（更新前のキー）</summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Dim lsGLN As String = Nothing
            Dim lsJGLN As String = Nothing
            PsGetKey(lsGLN, lsJGLN)
            Return PfGetData("SELECT 仕入企業ＧＬＮ FROM 企業情報マスタ WHERE 仕入企業ＧＬＮ = ? AND 仕入企業事業所ＧＬＮ = ?", lsGLN, lsJGLN).Rows.Count
        End Function
        
        '''<summary>UPDATE 文</summary>
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String
            Dim lsGLN As String = Nothing
            Dim lsJGLN As String = Nothing
            PsGetKey(lsGLN, lsJGLN)
            With moModel
                Return "UPDATE 企業情報マスタ SET " & _
                    " 仕入企業ＧＬＮ = " & C_SQL.Str(.ShiirekigyoGLN) & _
                    ",仕入企業事業所ＧＬＮ = " & C_SQL.Str(.Shiirekigyo_J_GLN) & _
                    ",仕入企業コード = " & C_SQL.Str(.ShiirekigyoCd) & _
                    ",仕入企業名称 = " & C_SQL.Str(.ShiirekigyoNm) & _
                    ",仕入企業事業所名称 = " & C_SQL.Str(.Shiirekigyo_J_Nm) & _
                    ",仕入企業事業所コード = " & C_SQL.Str(.Shiirekigyo_J_Cd) & _
                    ",商品出荷元ＧＬＮ = " & C_SQL.Str(.ShukkaMotoGLN) & _
                    ",商品カテゴリー = " & C_SQL.Str(.Category) & _
                    ",担当者名 = " & C_SQL.Str(.TantoushaNm) & _
                    ",電話番号 = " & C_SQL.Str(.TelNo) & _
                    " WHERE 仕入企業ＧＬＮ = " & C_SQL.Str(lsGLN) & " AND 仕入企業事業所ＧＬＮ = " & C_SQL.Str(lsJGLN)
            End With
        End Function
        
        '''<summary>INSERT 文</summary>
        Public Function CreateInsertSQL(ByVal pintRowNum As Integer) As String
            With moModel
                Return "INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業コード, 仕入企業名称, 仕入企業事業所名称, 仕入企業事業所コード, 商品出荷元ＧＬＮ, 商品カテゴリー, 担当者名, 電話番号) VALUES (" & _
                    C_SQL.Str(.ShiirekigyoGLN) & ", " & C_SQL.Str(.Shiirekigyo_J_GLN) & ", " & C_SQL.Str(.ShiirekigyoCd) & ", " & _
                    C_SQL.Str(.ShiirekigyoNm) & ", " & C_SQL.Str(.Shiirekigyo_J_Nm) & ", " & C_SQL.Str(.Shiirekigyo_J_Cd) & ", " & _
                    C_SQL.Str(.ShukkaMotoGLN) & ", " & C_SQL.Str(.Category) & ", " & C_SQL.Str(.TantoushaNm) & ", " & C_SQL.Str(.TelNo) & ")"
            End With
        End Function
        
    End Class
    
    '''<summary>
    '''「システム設定」テーブルアダプタ（モデルの環境設定のリストを1件1行として登録・更新する）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class システム設定TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable
        
        '''<summary>更新対象のモデル</summary>
        Private moModel As clsMainModel = Nothing
        
        '''<summary>更新対象のモデル</summary>
        Public Property Model() As clsMainModel
            Get
                Return moModel
            End Get
            Set(ByVal value As clsMainModel)
                moModel = value
            End Set
        End Property
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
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
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列()
        End Sub
        
        '''<summary>SQL（? に値を順に渡す）の結果を返す</summary>
        Private Function PfGetData(ByVal psSql As String, ByVal ParamArray poValues() As Object) As Global.System.Data.DataTable
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(psSql, Me.Connection)
            Dim loTable As New Global.System.Data.DataTable
            For liIdx As Integer = 0 To poValues.Length - 1
                loAdapter.SelectCommand.Parameters.AddWithValue("p" & liIdx.ToString(), If(poValues(liIdx), Global.System.DBNull.Value))
            Next
            If Me.Connection.State = Global.System.Data.ConnectionState.Open Then
                loAdapter.SelectCommand.Transaction = Me._transaction
            End If
            loAdapter.Fill(loTable)
            Return loTable
        End Function
        
        Private Sub PsOpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            MyBase.OpenConnection()
        End Sub
        
        Private Sub PsCloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            MyBase.CloseConnection()
        End Sub
        
        Private Function PfBeginTransaction() As Global.System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Return MyBase.BeginTransaction()
        End Function
        
        Private Function PfGetCommand() As Global.System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            Dim loCmd As Global.System.Data.Common.DbCommand = MyBase.GetCommand()
            loCmd.Connection = Me.Connection
            Return loCmd
        End Function
        
        '''<summary>
        '''全件を取得する
        '''</summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As DaoDataSet.システム設定DataTable) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT 区分名称, コード_値, 内容 FROM システム設定 WHERE 区分名称 IN ('プリンタ名', '保存期間', '税率')", Me.Connection)
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function
        
        '''<summary>更新対象の行数（環境設定のリストの件数）</summary>
        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return moModel.SystemSetteiList.Count
        End Function
        
        '''<summary>DB 上の件数（区分名称・コード）</summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Dim loItem As clsSystemSettei = moModel.SystemSetteiList(pintRowIndex)
            Return PfGetData("SELECT 区分名称 FROM システム設定 WHERE 区分名称 = ? AND コード_値 = ?", loItem.CategoryName, loItem.Code).Rows.Count
        End Function
        
        '''<summary>UPDATE 文</summary>
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String
            Dim loItem As clsSystemSettei = moModel.SystemSetteiList(pintRowNum)
            Return "UPDATE システム設定 SET 内容 = " & C_SQL.Str(loItem.Content) & _
                " WHERE 区分名称 = " & C_SQL.Str(loItem.CategoryName) & " AND コード_値 = " & C_SQL.Str(loItem.Code)
        End Function
        
        '''<summary>INSERT 文</summary>
        Public Function CreateInsertSQL(ByVal pintRowNum As Integer) As String
            Dim loItem As clsSystemSettei = moModel.SystemSetteiList(pintRowNum)
            Return "INSERT INTO システム設定 (区分名称, コード_値, 内容) VALUES (" & _
                C_SQL.Str(loItem.CategoryName) & ", " & C_SQL.Str(loItem.Code) & ", " & C_SQL.Str(loItem.Content) & ")"
        End Function
        
    End Class
    
    '''<summary>
    '''「ＪＡＮメーカーコードマスタ」テーブルアダプタ（全件削除の後、モデルのコードを1件1行で追加する）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ＪＡＮメーカーコードマスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable
        
        '''<summary>更新対象のモデル</summary>
        Private moModel As clsMainModel = Nothing
        
        '''<summary>更新対象のモデル</summary>
        Public Property Model() As clsMainModel
            Get
                Return moModel
            End Get
            Set(ByVal value As clsMainModel)
                moModel = value
            End Set
        End Property
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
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
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列()
        End Sub
        
        '''<summary>SQL（? に値を順に渡す）の結果を返す</summary>
        Private Function PfGetData(ByVal psSql As String, ByVal ParamArray poValues() As Object) As Global.System.Data.DataTable
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(psSql, Me.Connection)
            Dim loTable As New Global.System.Data.DataTable
            For liIdx As Integer = 0 To poValues.Length - 1
                loAdapter.SelectCommand.Parameters.AddWithValue("p" & liIdx.ToString(), If(poValues(liIdx), Global.System.DBNull.Value))
            Next
            If Me.Connection.State = Global.System.Data.ConnectionState.Open Then
                loAdapter.SelectCommand.Transaction = Me._transaction
            End If
            loAdapter.Fill(loTable)
            Return loTable
        End Function
        
        Private Sub PsOpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            MyBase.OpenConnection()
        End Sub
        
        Private Sub PsCloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            MyBase.CloseConnection()
        End Sub
        
        Private Function PfBeginTransaction() As Global.System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Return MyBase.BeginTransaction()
        End Function
        
        Private Function PfGetCommand() As Global.System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            Dim loCmd As Global.System.Data.Common.DbCommand = MyBase.GetCommand()
            loCmd.Connection = Me.Connection
            Return loCmd
        End Function
        
        '''<summary>
        '''全件を取得する
        '''</summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As DaoDataSet.JanMakerCodeDataTable) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT ＪＡＮメーカーコード FROM ＪＡＮメーカーコードマスタ", Me.Connection)
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function
        
        '''<summary>更新対象の行数（ＪＡＮメーカーコードのリストの件数）</summary>
        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return moModel.JANMakerCdList.Count
        End Function
        
        '''<summary>DB 上の件数（ＪＡＮメーカーコード）</summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Return PfGetData("SELECT ＪＡＮメーカーコード FROM ＪＡＮメーカーコードマスタ WHERE ＪＡＮメーカーコード = ?", moModel.JANMakerCdList(pintRowIndex)).Rows.Count
        End Function
        
        '''<summary>DELETE 文（登録済のコードを全て消す。モデルのリストで置き換えるため）</summary>
        Public Function CreateDeleteSQL(ByVal pintRowNum As Integer) As String
            Return "DELETE FROM ＪＡＮメーカーコードマスタ"
        End Function
        
        '''<summary>INSERT 文</summary>
        Public Function CreateInsertSQL(ByVal pintRowNum As Integer) As String
            Return "INSERT INTO ＪＡＮメーカーコードマスタ (ＪＡＮメーカーコード) VALUES (" & C_SQL.Str(moModel.JANMakerCdList(pintRowNum)) & ")"
        End Function
        
    End Class
    
    '''<summary>
    '''「百貨店企業マスタ」テーブルアダプタ（モデルの納品提案番号の範囲を百貨店企業ごとに更新する）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 百貨店企業マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable
        
        '''<summary>更新対象のモデル</summary>
        Private moModel As clsMainModel = Nothing
        
        '''<summary>更新対象のモデル</summary>
        Public Property Model() As clsMainModel
            Get
                Return moModel
            End Get
            Set(ByVal value As clsMainModel)
                moModel = value
            End Set
        End Property
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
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
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列()
        End Sub
        
        '''<summary>SQL（? に値を順に渡す）の結果を返す</summary>
        Private Function PfGetData(ByVal psSql As String, ByVal ParamArray poValues() As Object) As Global.System.Data.DataTable
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(psSql, Me.Connection)
            Dim loTable As New Global.System.Data.DataTable
            For liIdx As Integer = 0 To poValues.Length - 1
                loAdapter.SelectCommand.Parameters.AddWithValue("p" & liIdx.ToString(), If(poValues(liIdx), Global.System.DBNull.Value))
            Next
            If Me.Connection.State = Global.System.Data.ConnectionState.Open Then
                loAdapter.SelectCommand.Transaction = Me._transaction
            End If
            loAdapter.Fill(loTable)
            Return loTable
        End Function
        
        Private Sub PsOpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            MyBase.OpenConnection()
        End Sub
        
        Private Sub PsCloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            MyBase.CloseConnection()
        End Sub
        
        Private Function PfBeginTransaction() As Global.System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Return MyBase.BeginTransaction()
        End Function
        
        Private Function PfGetCommand() As Global.System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            Dim loCmd As Global.System.Data.Common.DbCommand = MyBase.GetCommand()
            loCmd.Connection = Me.Connection
            Return loCmd
        End Function
        
        '''<summary>
        '''全件を取得する
        '''</summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As DaoDataSet.百貨店企業マスタDataTable) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 百貨店企業マスタ ORDER BY 百貨店企業コード", Me.Connection)
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function
        
        '''<summary>更新対象の行数（納品提案番号のリストの件数）</summary>
        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return moModel.NouhinTeianNo.Count
        End Function
        
        '''<summary>DB 上の件数（百貨店企業ＧＬＮ）</summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Return PfGetData("SELECT 百貨店企業ＧＬＮ FROM 百貨店企業マスタ WHERE 百貨店企業ＧＬＮ = ?", moModel.NouhinTeianNo(pintRowIndex).HyakkaGLN).Rows.Count
        End Function
        
        '''<summary>UPDATE 文</summary>
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String
            Dim loItem As clsNouhinTeianNo = moModel.NouhinTeianNo(pintRowNum)
            Return "UPDATE 百貨店企業マスタ SET 納品提案開始番号 = " & C_SQL.Str(loItem.NTStartNo) & ", 納品提案終了番号 = " & C_SQL.Str(loItem.NTEndNo) & _
                " WHERE 百貨店企業ＧＬＮ = " & C_SQL.Str(loItem.HyakkaGLN)
        End Function
        
    End Class
    
End Namespace
