Namespace dsDaoTableAdapters
    
    Partial Public Class 実績明細TableAdapter
        Inherits Global.OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.IUpDelInsertable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal 小売指示売単価税抜 As System.Nullable(Of Decimal),  _
                    ByVal 小売指示売単価税込 As System.Nullable(Of Decimal),  _
                    ByVal マークダウン後売単価税抜 As System.Nullable(Of Decimal),  _
                    ByVal マークダウン後売単価税込 As System.Nullable(Of Decimal),  _
                    ByVal 原単価税抜 As System.Nullable(Of Decimal),  _
                    ByVal 原単価税込 As System.Nullable(Of Decimal),  _
                    ByVal 納品提案数量 As System.Nullable(Of Decimal),  _
                    ByVal 取引先在庫数量 As System.Nullable(Of Decimal),  _
                    ByVal 発注数量 As System.Nullable(Of Decimal),  _
                    ByVal 出荷数量 As System.Nullable(Of Decimal),  _
                    ByVal 発注単位数 As System.Nullable(Of Integer),  _
                    ByVal 発注単位入数 As System.Nullable(Of Short),  _
                    ByVal 納品実検品数量 As System.Nullable(Of Decimal),  _
                    ByVal 納品受入確定数量 As System.Nullable(Of Decimal),  _
                    ByVal スキャン指定区分 As String,  _
                    ByVal 欠品区分 As String,  _
                    ByVal 欠品数量 As System.Nullable(Of Decimal),  _
                    ByVal 仕入区分 As String,  _
                    ByVal 初回作成日 As System.Nullable(Of Date),  _
                    ByVal 最終更新日 As System.Nullable(Of Date),  _
                    ByVal Original_百貨店企業ＧＬＮ As String,  _
                    ByVal Original_仕入企業ＧＬＮ As String,  _
                    ByVal Original_伝票番号 As String,  _
                    ByVal Original_梱包番号 As String,  _
                    ByVal Original_仕入伝票番号 As String,  _
                    ByVal Original_伝票行番号 As String,  _
                    ByVal Original_納品提案行番号 As String,  _
                    ByVal Original_発注伝票行番号 As String,  _
                    ByVal Original_仕入伝票行番号 As String,  _
                    ByVal Original_出荷伝票行番号 As String,  _
                    ByVal Original_百貨店商品コード As String,  _
                    ByVal Original_百貨店商品補助コード As String,  _
                    ByVal Original_取引条件コード As String,  _
                    ByVal Original_商品コード_ＧＴＩＮ As String,  _
                    ByVal Original_取引先型番 As String,  _
                    ByVal Original_取引先型番補助 As String,  _
                    ByVal Original_商品名称 As String,  _
                    ByVal Original_商品名称半角カナ As String,  _
                    ByVal Original_標準カラーコード As String,  _
                    ByVal Original_メーカーカラーコード As String,  _
                    ByVal Original_カラー名称半角カナ As String,  _
                    ByVal Original_カラー名称 As String,  _
                    ByVal Original_共通サイズコード As String,  _
                    ByVal Original_メーカーサイズコード As String,  _
                    ByVal Original_サイズ名称半角カナ As String,  _
                    ByVal Original_サイズ名称 As String,  _
                    ByVal Original_値札種別 As String,  _
                    ByVal Original_小売指示売単価税抜 As System.Nullable(Of Decimal),  _
                    ByVal Original_小売指示売単価税込 As System.Nullable(Of Decimal),  _
                    ByVal Original_マークダウン後売単価税抜 As System.Nullable(Of Decimal),  _
                    ByVal Original_マークダウン後売単価税込 As System.Nullable(Of Decimal),  _
                    ByVal Original_原単価税抜 As System.Nullable(Of Decimal),  _
                    ByVal Original_原単価税込 As System.Nullable(Of Decimal),  _
                    ByVal Original_納品提案数量 As System.Nullable(Of Decimal),  _
                    ByVal Original_取引先在庫数量 As System.Nullable(Of Decimal),  _
                    ByVal Original_発注数量 As System.Nullable(Of Decimal),  _
                    ByVal Original_出荷数量 As System.Nullable(Of Decimal),  _
                    ByVal Original_発注単位数 As System.Nullable(Of Integer),  _
                    ByVal Original_発注単位入数 As System.Nullable(Of Short),  _
                    ByVal Original_納品実検品数量 As System.Nullable(Of Decimal),  _
                    ByVal Original_納品受入確定数量 As System.Nullable(Of Decimal),  _
                    ByVal Original_スキャン指定区分 As String,  _
                    ByVal Original_欠品区分 As String,  _
                    ByVal Original_欠品数量 As System.Nullable(Of Decimal),  _
                    ByVal Original_仕入区分 As String,  _
                    ByVal Original_初回作成日 As System.Nullable(Of Date),  _
                    ByVal Original_最終更新日 As System.Nullable(Of Date)) As Integer
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (仕入企業ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(仕入企業ＧＬＮ,String)
            End If
            If (伝票番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(伝票番号,String)
            End If
            If (梱包番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(梱包番号,String)
            End If
            If (仕入伝票番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(仕入伝票番号,String)
            End If
            If (伝票行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(伝票行番号,String)
            End If
            If (納品提案行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(納品提案行番号,String)
            End If
            If (発注伝票行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(発注伝票行番号,String)
            End If
            If (仕入伝票行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(仕入伝票行番号,String)
            End If
            If (出荷伝票行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(出荷伝票行番号,String)
            End If
            If (百貨店商品コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(百貨店商品コード,String)
            End If
            If (百貨店商品補助コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(百貨店商品補助コード,String)
            End If
            If (取引条件コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(取引条件コード,String)
            End If
            If (商品コード_ＧＴＩＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(商品コード_ＧＴＩＮ,String)
            End If
            If (取引先型番 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(取引先型番,String)
            End If
            If (取引先型番補助 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(取引先型番補助,String)
            End If
            If (商品名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(商品名称,String)
            End If
            If (商品名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(商品名称半角カナ,String)
            End If
            If (標準カラーコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(標準カラーコード,String)
            End If
            If (メーカーカラーコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(メーカーカラーコード,String)
            End If
            If (カラー名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(カラー名称半角カナ,String)
            End If
            If (カラー名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(カラー名称,String)
            End If
            If (共通サイズコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(共通サイズコード,String)
            End If
            If (メーカーサイズコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(メーカーサイズコード,String)
            End If
            If (サイズ名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(サイズ名称半角カナ,String)
            End If
            If (サイズ名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(サイズ名称,String)
            End If
            If (値札種別 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(値札種別,String)
            End If
            If (小売指示売単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(小売指示売単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (小売指示売単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(小売指示売単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (マークダウン後売単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(マークダウン後売単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (マークダウン後売単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(マークダウン後売単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            End If
            If (原単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(原単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (原単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(原単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            End If
            If (納品提案数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(納品提案数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = System.DBNull.Value
            End If
            If (取引先在庫数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(取引先在庫数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = System.DBNull.Value
            End If
            If (発注数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(発注数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = System.DBNull.Value
            End If
            If (出荷数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(出荷数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (発注単位数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(発注単位数.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = System.DBNull.Value
            End If
            If (発注単位入数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(発注単位入数.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = System.DBNull.Value
            End If
            If (納品実検品数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(納品実検品数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = System.DBNull.Value
            End If
            If (納品受入確定数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(納品受入確定数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = System.DBNull.Value
            End If
            If (スキャン指定区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(スキャン指定区分,String)
            End If
            If (欠品区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(欠品区分,String)
            End If
            If (欠品数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(欠品数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = System.DBNull.Value
            End If
            If (仕入区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(仕入区分,String)
            End If
            If (初回作成日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(初回作成日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = System.DBNull.Value
            End If
            If (最終更新日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(最終更新日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = System.DBNull.Value
            End If
            If (Original_百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_百貨店企業ＧＬＮ,String)
            End If
            If (Original_仕入企業ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_仕入企業ＧＬＮ,String)
            End If
            If (Original_伝票番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_伝票番号,String)
            End If
            If (Original_梱包番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_梱包番号,String)
            End If
            If (Original_仕入伝票番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_仕入伝票番号,String)
            End If
            If (Original_伝票行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_伝票行番号,String)
            End If
            If (Original_納品提案行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_納品提案行番号,String)
            End If
            If (Original_発注伝票行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_発注伝票行番号,String)
            End If
            If (Original_仕入伝票行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_仕入伝票行番号,String)
            End If
            If (Original_出荷伝票行番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_出荷伝票行番号,String)
            End If
            If (Original_百貨店商品コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_百貨店商品コード,String)
            End If
            If (Original_百貨店商品補助コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_百貨店商品補助コード,String)
            End If
            If (Original_取引条件コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_取引条件コード,String)
            End If
            If (Original_商品コード_ＧＴＩＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_商品コード_ＧＴＩＮ,String)
            End If
            If (Original_取引先型番 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_取引先型番,String)
            End If
            If (Original_取引先型番補助 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_取引先型番補助,String)
            End If
            If (Original_商品名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_商品名称,String)
            End If
            If (Original_商品名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_商品名称半角カナ,String)
            End If
            If (Original_標準カラーコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_標準カラーコード,String)
            End If
            If (Original_メーカーカラーコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_メーカーカラーコード,String)
            End If
            If (Original_カラー名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_カラー名称半角カナ,String)
            End If
            If (Original_カラー名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_カラー名称,String)
            End If
            If (Original_共通サイズコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_共通サイズコード,String)
            End If
            If (Original_メーカーサイズコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_メーカーサイズコード,String)
            End If
            If (Original_サイズ名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_サイズ名称半角カナ,String)
            End If
            If (Original_サイズ名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_サイズ名称,String)
            End If
            If (Original_値札種別 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_値札種別,String)
            End If
            If (Original_小売指示売単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_小売指示売単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = System.DBNull.Value
            End If
            If (Original_小売指示売単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_小売指示売単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = System.DBNull.Value
            End If
            If (Original_マークダウン後売単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_マークダウン後売単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = System.DBNull.Value
            End If
            If (Original_マークダウン後売単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_マークダウン後売単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = System.DBNull.Value
            End If
            If (Original_原単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_原単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = System.DBNull.Value
            End If
            If (Original_原単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_原単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = System.DBNull.Value
            End If
            If (Original_納品提案数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_納品提案数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = System.DBNull.Value
            End If
            If (Original_取引先在庫数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_取引先在庫数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = System.DBNull.Value
            End If
            If (Original_発注数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_発注数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = System.DBNull.Value
            End If
            If (Original_出荷数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_出荷数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = System.DBNull.Value
            End If
            If (Original_発注単位数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_発注単位数.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = System.DBNull.Value
            End If
            If (Original_発注単位入数.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_発注単位入数.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = System.DBNull.Value
            End If
            If (Original_納品実検品数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_納品実検品数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = System.DBNull.Value
            End If
            If (Original_納品受入確定数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_納品受入確定数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = System.DBNull.Value
            End If
            If (Original_スキャン指定区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_スキャン指定区分,String)
            End If
            If (Original_欠品区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_欠品区分,String)
            End If
            If (Original_欠品数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_欠品数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = System.DBNull.Value
            End If
            If (Original_仕入区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_仕入区分,String)
            End If
            If (Original_初回作成日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_初回作成日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = System.DBNull.Value
            End If
            If (Original_最終更新日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_最終更新日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
