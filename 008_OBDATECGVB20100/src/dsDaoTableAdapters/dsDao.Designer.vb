Namespace dsDaoTableAdapters
    
    Partial Public Class 実績明細TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.IUpDelInsertable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal 百貨店企業ＧＬＮ As String,  _
                    ByVal 仕入企業ＧＬＮ As String,  _
                    ByVal 伝票番号 As String,  _
                    ByVal 梱包番号 As String,  _
                    ByVal 仕入伝票番号 As String,  _
                    ByVal 伝票行番号 As String,  _
                    ByVal 納品提案行番号 As String,  _
                    ByVal 発注伝票行番号 As String,  _
                    ByVal 仕入伝票行番号 As String,  _
                    ByVal 出荷伝票行番号 As String,  _
                    ByVal 百貨店商品コード As String,  _
                    ByVal 百貨店商品補助コード As String,  _
                    ByVal 取引条件コード As String,  _
                    ByVal 商品コード_ＧＴＩＮ As String,  _
                    ByVal 取引先型番 As String,  _
                    ByVal 取引先型番補助 As String,  _
                    ByVal 商品名称 As String,  _
                    ByVal 商品名称半角カナ As String,  _
                    ByVal 標準カラーコード As String,  _
                    ByVal メーカーカラーコード As String,  _
                    ByVal カラー名称半角カナ As String,  _
                    ByVal カラー名称 As String,  _
                    ByVal 共通サイズコード As String,  _
                    ByVal メーカーサイズコード As String,  _
                    ByVal サイズ名称半角カナ As String,  _
                    ByVal サイズ名称 As String,  _
                    ByVal 値札種別 As String,  _
                    ByVal 小売指示売単価税抜 As Global.System.Nullable(Of Decimal),  _
                    ByVal 小売指示売単価税込 As Global.System.Nullable(Of Decimal),  _
                    ByVal マークダウン後売単価税抜 As Global.System.Nullable(Of Decimal),  _
                    ByVal マークダウン後売単価税込 As Global.System.Nullable(Of Decimal),  _
                    ByVal 原単価税抜 As Global.System.Nullable(Of Decimal),  _
                    ByVal 原単価税込 As Global.System.Nullable(Of Decimal),  _
                    ByVal 納品提案数量 As Global.System.Nullable(Of Decimal),  _
                    ByVal 取引先在庫数量 As Global.System.Nullable(Of Decimal),  _
                    ByVal 発注数量 As Global.System.Nullable(Of Decimal),  _
                    ByVal 出荷数量 As Global.System.Nullable(Of Decimal),  _
                    ByVal 発注単位数 As Global.System.Nullable(Of Integer),  _
                    ByVal 発注単位入数 As Global.System.Nullable(Of Short),  _
                    ByVal 納品実検品数量 As Global.System.Nullable(Of Decimal),  _
                    ByVal 納品受入確定数量 As Global.System.Nullable(Of Decimal),  _
                    ByVal スキャン指定区分 As String,  _
                    ByVal 欠品区分 As String,  _
                    ByVal 欠品数量 As Global.System.Nullable(Of Decimal),  _
                    ByVal 仕入区分 As String,  _
                    ByVal 初回作成日 As Global.System.Nullable(Of Date),  _
                    ByVal 最終更新日 As Global.System.Nullable(Of Date)) As Integer
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (仕入企業ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(仕入企業ＧＬＮ,String)
            End If
            If (伝票番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(伝票番号,String)
            End If
            If (梱包番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(梱包番号,String)
            End If
            If (仕入伝票番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(仕入伝票番号,String)
            End If
            If (伝票行番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(伝票行番号,String)
            End If
            If (納品提案行番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(納品提案行番号,String)
            End If
            If (発注伝票行番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(発注伝票行番号,String)
            End If
            If (仕入伝票行番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(仕入伝票行番号,String)
            End If
            If (出荷伝票行番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(出荷伝票行番号,String)
            End If
            If (百貨店商品コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(百貨店商品コード,String)
            End If
            If (百貨店商品補助コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(百貨店商品補助コード,String)
            End If
            If (取引条件コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(取引条件コード,String)
            End If
            If (商品コード_ＧＴＩＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(商品コード_ＧＴＩＮ,String)
            End If
            If (取引先型番 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(取引先型番,String)
            End If
            If (取引先型番補助 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(取引先型番補助,String)
            End If
            If (商品名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(商品名称,String)
            End If
            If (商品名称半角カナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(商品名称半角カナ,String)
            End If
            If (標準カラーコード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(標準カラーコード,String)
            End If
            If (メーカーカラーコード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(メーカーカラーコード,String)
            End If
            If (カラー名称半角カナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(カラー名称半角カナ,String)
            End If
            If (カラー名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(カラー名称,String)
            End If
            If (共通サイズコード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(共通サイズコード,String)
            End If
            If (メーカーサイズコード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(メーカーサイズコード,String)
            End If
            If (サイズ名称半角カナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(サイズ名称半角カナ,String)
            End If
            If (サイズ名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(サイズ名称,String)
            End If
            If (値札種別 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(値札種別,String)
            End If
            If (小売指示売単価税抜.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(小売指示売単価税抜.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (小売指示売単価税込.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(小売指示売単価税込.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (マークダウン後売単価税抜.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(マークダウン後売単価税抜.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (マークダウン後売単価税込.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(マークダウン後売単価税込.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (原単価税抜.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(原単価税抜.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (原単価税込.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(原単価税込.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (納品提案数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(納品提案数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (取引先在庫数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(取引先在庫数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (発注数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(発注数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (出荷数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(出荷数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (発注単位数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(発注単位数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (発注単位入数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(発注単位入数.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (納品実検品数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(納品実検品数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (納品受入確定数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(納品受入確定数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (スキャン指定区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(スキャン指定区分,String)
            End If
            If (欠品区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(欠品区分,String)
            End If
            If (欠品数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(欠品数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (仕入区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(仕入区分,String)
            End If
            If (初回作成日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(初回作成日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (最終更新日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(最終更新日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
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
