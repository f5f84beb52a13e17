Option Strict Off
Option Explicit On

Imports OBDATEC.FW.DBUtil


Namespace dsSyohinMstDaoTableAdapters
    
    Partial Public Class 商品マスタ_カタログ_型番TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements ILoopControllable
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal 取引先型番 As String,  _
                    ByVal 取引先型番補助 As String,  _
                    ByVal グループ As String,  _
                    ByVal 商品名称 As String,  _
                    ByVal 商品名称半角カナ As String,  _
                    ByVal 取引先型番名称 As String,  _
                    ByVal 製造元企業ＧＬＮ As String,  _
                    ByVal 商品管理区分 As String,  _
                    ByVal プロパー_セール区分 As String,  _
                    ByVal 展開予定開始日 As Global.System.Nullable(Of Date),  _
                    ByVal 展開予定終了日 As Global.System.Nullable(Of Date),  _
                    ByVal 展開年度 As String,  _
                    ByVal メーカー希望小売価格税抜_スタイル As Global.System.Nullable(Of Decimal),  _
                    ByVal メーカー希望小売価格税込_スタイル As Global.System.Nullable(Of Decimal),  _
                    ByVal シーズンコード As String,  _
                    ByVal メーカーブランド As String,  _
                    ByVal 商品カテゴリー As String,  _
                    ByVal 商品標準分類コード As String,  _
                    ByVal 素材１ As String,  _
                    ByVal 素材２ As String,  _
                    ByVal 原産国 As String,  _
                    ByVal 商品属性_スタイル_００ As String,  _
                    ByVal 商品属性_スタイル_０１ As String,  _
                    ByVal 商品属性_スタイル_０２ As String,  _
                    ByVal 商品属性_スタイル_０３ As String,  _
                    ByVal 商品属性_スタイル_０４ As String,  _
                    ByVal 商品属性_スタイル_０５ As String,  _
                    ByVal 商品属性_スタイル_０６ As String,  _
                    ByVal 商品属性_スタイル_０７ As String,  _
                    ByVal 商品属性_スタイル_０８ As String,  _
                    ByVal 商品属性_スタイル_０９ As String,  _
                    ByVal 商品属性_スタイル_１０ As String,  _
                    ByVal 商品属性_スタイル_１１ As String,  _
                    ByVal 商品属性_スタイル_１２ As String,  _
                    ByVal 商品属性_スタイル_１３ As String,  _
                    ByVal 商品属性_スタイル_１４ As String,  _
                    ByVal 商品属性_スタイル_１５ As String,  _
                    ByVal 商品属性_スタイル_１６ As String,  _
                    ByVal 商品属性_スタイル_１７ As String,  _
                    ByVal 商品属性_スタイル_１８ As String,  _
                    ByVal 商品属性_スタイル_１９ As String,  _
                    ByVal 税区分 As String,  _
                    ByVal 税率 As Global.System.Nullable(Of Decimal),  _
                    ByVal 有効日 As Global.System.Nullable(Of Date),  _
                    ByVal 削除予定日 As Global.System.Nullable(Of Date),  _
                    ByVal 発注単位入数 As Global.System.Nullable(Of Integer),  _
                    ByVal 発注単位数 As Global.System.Nullable(Of Integer),  _
                    ByVal 最小発注単位 As Global.System.Nullable(Of Integer),  _
                    ByVal 納入形態 As String,  _
                    ByVal 初回作成日 As Global.System.Nullable(Of Date),  _
                    ByVal 最終更新日 As Global.System.Nullable(Of Date)) As Integer
            If (取引先型番 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(取引先型番,String)
            End If
            If (取引先型番補助 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(取引先型番補助,String)
            End If
            If (グループ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(グループ,String)
            End If
            If (商品名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(商品名称,String)
            End If
            If (商品名称半角カナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(商品名称半角カナ,String)
            End If
            If (取引先型番名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(取引先型番名称,String)
            End If
            If (製造元企業ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(製造元企業ＧＬＮ,String)
            End If
            If (商品管理区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(商品管理区分,String)
            End If
            If (プロパー_セール区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(プロパー_セール区分,String)
            End If
            If (展開予定開始日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(展開予定開始日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (展開予定終了日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(展開予定終了日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (展開年度 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(展開年度,String)
            End If
            If (メーカー希望小売価格税抜_スタイル.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(メーカー希望小売価格税抜_スタイル.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (メーカー希望小売価格税込_スタイル.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(メーカー希望小売価格税込_スタイル.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (シーズンコード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(シーズンコード,String)
            End If
            If (メーカーブランド Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(メーカーブランド,String)
            End If
            If (商品カテゴリー Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(商品カテゴリー,String)
            End If
            If (商品標準分類コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(商品標準分類コード,String)
            End If
            If (素材１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(素材１,String)
            End If
            If (素材２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(素材２,String)
            End If
            If (原産国 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(原産国,String)
            End If
            If (商品属性_スタイル_００ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(商品属性_スタイル_００,String)
            End If
            If (商品属性_スタイル_０１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(商品属性_スタイル_０１,String)
            End If
            If (商品属性_スタイル_０２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(商品属性_スタイル_０２,String)
            End If
            If (商品属性_スタイル_０３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(商品属性_スタイル_０３,String)
            End If
            If (商品属性_スタイル_０４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(商品属性_スタイル_０４,String)
            End If
            If (商品属性_スタイル_０５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(商品属性_スタイル_０５,String)
            End If
            If (商品属性_スタイル_０６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(商品属性_スタイル_０６,String)
            End If
            If (商品属性_スタイル_０７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(商品属性_スタイル_０７,String)
            End If
            If (商品属性_スタイル_０８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(商品属性_スタイル_０８,String)
            End If
            If (商品属性_スタイル_０９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(商品属性_スタイル_０９,String)
            End If
            If (商品属性_スタイル_１０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(商品属性_スタイル_１０,String)
            End If
            If (商品属性_スタイル_１１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(商品属性_スタイル_１１,String)
            End If
            If (商品属性_スタイル_１２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(商品属性_スタイル_１２,String)
            End If
            If (商品属性_スタイル_１３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(商品属性_スタイル_１３,String)
            End If
            If (商品属性_スタイル_１４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(商品属性_スタイル_１４,String)
            End If
            If (商品属性_スタイル_１５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(商品属性_スタイル_１５,String)
            End If
            If (商品属性_スタイル_１６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(商品属性_スタイル_１６,String)
            End If
            If (商品属性_スタイル_１７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(商品属性_スタイル_１７,String)
            End If
            If (商品属性_スタイル_１８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(商品属性_スタイル_１８,String)
            End If
            If (商品属性_スタイル_１９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(商品属性_スタイル_１９,String)
            End If
            If (税区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(税区分,String)
            End If
            If (税率.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(税率.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (有効日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(有効日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (削除予定日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(削除予定日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (発注単位入数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(発注単位入数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (発注単位数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(発注単位数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (最小発注単位.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(最小発注単位.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (納入形態 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(納入形態,String)
            End If
            If (初回作成日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(初回作成日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (最終更新日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(最終更新日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    
    End Class
End Namespace
