Namespace dsSyohinMstDaoTableAdapters

    Partial Public Class 商品マスタ_カタログ_単品TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal 取引先型番 As String, ByVal レシート商品名 As String, ByVal _商品コード_ＧＴＩＮ_ As String, ByVal レシート商品名半角カナ As String, ByVal 商品単品名称 As String, ByVal 商品単品名称半角カナ As String, ByVal 標準カラーコード As String, ByVal メーカーカラーコード As String, ByVal カラー名称 As String, ByVal カラー名称半角カナ As String, ByVal 共通サイズコード As String, ByVal メーカーサイズコード As String, ByVal サイズ名称 As String, ByVal サイズ名称半角カナ As String, ByVal 小売指示売単価税抜 As Global.System.Nullable(Of Decimal), ByVal 小売指示売単価税込 As Global.System.Nullable(Of Decimal), ByVal _メーカー希望小売価格税抜_GTIN_ As Global.System.Nullable(Of Decimal), ByVal _メーカー希望小売価格税込_GTIN_ As Global.System.Nullable(Of Decimal), ByVal ＧＴＩＮ原価税抜 As Global.System.Nullable(Of Decimal), ByVal ＧＴＩＮ原価税込 As Global.System.Nullable(Of Decimal), ByVal _商品属性_単品_００ As String, ByVal _商品属性_単品_０１ As String, ByVal _商品属性_単品_０２ As String, ByVal _商品属性_単品_０３ As String, ByVal _商品属性_単品_０４ As String, ByVal _商品属性_単品_０５ As String, ByVal _商品属性_単品_０６ As String, ByVal _商品属性_単品_０７ As String, ByVal _商品属性_単品_０８ As String, ByVal _商品属性_単品_０９ As String, ByVal _商品属性_単品_１０ As String, ByVal _商品属性_単品_１１ As String, ByVal _商品属性_単品_１２ As String, ByVal _商品属性_単品_１３ As String, ByVal _商品属性_単品_１４ As String, ByVal _商品属性_単品_１５ As String, ByVal _商品属性_単品_１６ As String, ByVal _商品属性_単品_１７ As String, ByVal _商品属性_単品_１８ As String, ByVal _商品属性_単品_１９ As String, ByVal 初回作成日 As Global.System.Nullable(Of Date), ByVal 最終更新日 As Global.System.Nullable(Of Date)) As Integer
            If 取引先型番 Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(取引先型番,String)
            End If
            If レシート商品名 Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(レシート商品名,String)
            End If
            If _商品コード_ＧＴＩＮ_ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(_商品コード_ＧＴＩＮ_,String)
            End If
            If レシート商品名半角カナ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(レシート商品名半角カナ,String)
            End If
            If 商品単品名称 Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(商品単品名称,String)
            End If
            If 商品単品名称半角カナ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(商品単品名称半角カナ,String)
            End If
            If 標準カラーコード Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(標準カラーコード,String)
            End If
            If メーカーカラーコード Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(メーカーカラーコード,String)
            End If
            If カラー名称 Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(カラー名称,String)
            End If
            If カラー名称半角カナ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(カラー名称半角カナ,String)
            End If
            If 共通サイズコード Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(共通サイズコード,String)
            End If
            If メーカーサイズコード Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(メーカーサイズコード,String)
            End If
            If サイズ名称 Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(サイズ名称,String)
            End If
            If サイズ名称半角カナ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(サイズ名称半角カナ,String)
            End If
            If (小売指示売単価税抜.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(小売指示売単価税抜.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (小売指示売単価税込.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(小売指示売単価税込.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (_メーカー希望小売価格税抜_GTIN_.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(_メーカー希望小売価格税抜_GTIN_.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (_メーカー希望小売価格税込_GTIN_.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(_メーカー希望小売価格税込_GTIN_.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ＧＴＩＮ原価税抜.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ＧＴＩＮ原価税抜.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ＧＴＩＮ原価税込.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ＧＴＩＮ原価税込.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If _商品属性_単品_００ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(_商品属性_単品_００,String)
            End If
            If _商品属性_単品_０１ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(_商品属性_単品_０１,String)
            End If
            If _商品属性_単品_０２ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(_商品属性_単品_０２,String)
            End If
            If _商品属性_単品_０３ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(_商品属性_単品_０３,String)
            End If
            If _商品属性_単品_０４ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(_商品属性_単品_０４,String)
            End If
            If _商品属性_単品_０５ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(_商品属性_単品_０５,String)
            End If
            If _商品属性_単品_０６ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(_商品属性_単品_０６,String)
            End If
            If _商品属性_単品_０７ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(_商品属性_単品_０７,String)
            End If
            If _商品属性_単品_０８ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(_商品属性_単品_０８,String)
            End If
            If _商品属性_単品_０９ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(_商品属性_単品_０９,String)
            End If
            If _商品属性_単品_１０ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(_商品属性_単品_１０,String)
            End If
            If _商品属性_単品_１１ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(_商品属性_単品_１１,String)
            End If
            If _商品属性_単品_１２ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(_商品属性_単品_１２,String)
            End If
            If _商品属性_単品_１３ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(_商品属性_単品_１３,String)
            End If
            If _商品属性_単品_１４ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(_商品属性_単品_１４,String)
            End If
            If _商品属性_単品_１５ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(_商品属性_単品_１５,String)
            End If
            If _商品属性_単品_１６ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(_商品属性_単品_１６,String)
            End If
            If _商品属性_単品_１７ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(_商品属性_単品_１７,String)
            End If
            If _商品属性_単品_１８ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(_商品属性_単品_１８,String)
            End If
            If _商品属性_単品_１９ Is Nothing Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(_商品属性_単品_１９,String)
            End If
            If (初回作成日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(初回作成日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (最終更新日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(最終更新日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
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
