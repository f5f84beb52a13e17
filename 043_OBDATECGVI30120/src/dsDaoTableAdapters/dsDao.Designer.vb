Namespace dsDaoTableAdapters
    
    Partial Public Class 売上レシート明細TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal SEQ As Global.System.Nullable(Of Integer),  _
                    ByVal 百貨店企業ＧＬＮ As String,  _
                    ByVal 百貨店企業コード As String,  _
                    ByVal 百貨店企業名 As String,  _
                    ByVal 仕入企業ＧＬＮ As String,  _
                    ByVal 仕入企業コード As String,  _
                    ByVal 仕入企業名 As String,  _
                    ByVal 計上店舗ＧＬＮ As String,  _
                    ByVal 計上店舗名 As String,  _
                    ByVal 解約店舗ＧＬＮ As String,  _
                    ByVal 解約店舗名 As String,  _
                    ByVal 仕入企業事業所ＧＬＮ As String,  _
                    ByVal 仕入企業事業所コード As String,  _
                    ByVal データ処理番号 As Global.System.Nullable(Of Decimal),  _
                    ByVal 売上取引区分 As String,  _
                    ByVal 発生計上区分 As String,  _
                    ByVal 売上日 As Global.System.Nullable(Of Date),  _
                    ByVal 販売時刻 As Global.System.Nullable(Of Date),  _
                    ByVal POS番号 As String,  _
                    ByVal POSレシート番号 As String,  _
                    ByVal 販売場所コード As String,  _
                    ByVal 品別番号 As String,  _
                    ByVal 百貨店商品コード As String,  _
                    ByVal 百貨店商品補助コード As String,  _
                    ByVal 取引条件コード As String,  _
                    ByVal 売上数量 As Global.System.Nullable(Of Decimal),  _
                    ByVal 実売単価税抜 As Global.System.Nullable(Of Decimal),  _
                    ByVal 実売単価税込 As Global.System.Nullable(Of Decimal),  _
                    ByVal 実売金額税抜 As Global.System.Nullable(Of Decimal),  _
                    ByVal 実売金額税込 As Global.System.Nullable(Of Decimal),  _
                    ByVal 値引額 As Global.System.Nullable(Of Decimal),  _
                    ByVal 割引額 As Global.System.Nullable(Of Decimal),  _
                    ByVal 仕入区分 As String,  _
                    ByVal _プロパー_セール区分 As String,  _
                    ByVal 社販区分 As String,  _
                    ByVal 外商販売区分 As String,  _
                    ByVal 販売員コード As String,  _
                    ByVal ターゲット属性 As String,  _
                    ByVal ターゲット属性補助 As String,  _
                    ByVal 商品コード_ＧＴＩＮ As String,  _
                    ByVal 取引先型番 As String,  _
                    ByVal 取引先型番補助 As String,  _
                    ByVal 商品名称 As String,  _
                    ByVal 商品名称半角カナ As String,  _
                    ByVal メーカーカラーコード As String,  _
                    ByVal カラー名称半角カナ As String,  _
                    ByVal カラー名称 As String,  _
                    ByVal メーカーサイズコード As String,  _
                    ByVal サイズ名称半角カナ As String,  _
                    ByVal サイズ名称 As String,  _
                    ByVal 小売指示売単価税抜 As Global.System.Nullable(Of Decimal),  _
                    ByVal 小売指示売単価税込 As Global.System.Nullable(Of Decimal),  _
                    ByVal 販売場所区分 As String,  _
                    ByVal 初回作成日 As Global.System.Nullable(Of Date),  _
                    ByVal 最終更新日 As Global.System.Nullable(Of Date),  _
                    ByVal 単品ダラー区分 As String,  _
                    ByVal Original_SEQ As Global.System.Nullable(Of Integer),  _
                    ByVal Original_百貨店企業ＧＬＮ As String,  _
                    ByVal Original_百貨店企業コード As String,  _
                    ByVal Original_百貨店企業名 As String,  _
                    ByVal Original_仕入企業ＧＬＮ As String,  _
                    ByVal Original_仕入企業コード As String,  _
                    ByVal Original_仕入企業名 As String,  _
                    ByVal Original_計上店舗ＧＬＮ As String,  _
                    ByVal Original_計上店舗名 As String,  _
                    ByVal Original_解約店舗ＧＬＮ As String,  _
                    ByVal Original_解約店舗名 As String,  _
                    ByVal Original_仕入企業事業所ＧＬＮ As String,  _
                    ByVal Original_仕入企業事業所コード As String,  _
                    ByVal Original_データ処理番号 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_売上取引区分 As String,  _
                    ByVal Original_発生計上区分 As String,  _
                    ByVal Original_売上日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_販売時刻 As Global.System.Nullable(Of Date),  _
                    ByVal Original_POS番号 As String,  _
                    ByVal Original_POSレシート番号 As String,  _
                    ByVal Original_販売場所コード As String,  _
                    ByVal Original_品別番号 As String,  _
                    ByVal Original_百貨店商品コード As String,  _
                    ByVal Original_百貨店商品補助コード As String,  _
                    ByVal Original_取引条件コード As String,  _
                    ByVal Original_売上数量 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_実売単価税抜 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_実売単価税込 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_実売金額税抜 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_実売金額税込 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_値引額 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_割引額 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_仕入区分 As String,  _
                    ByVal _Original_プロパー_セール区分 As String,  _
                    ByVal Original_社販区分 As String,  _
                    ByVal Original_外商販売区分 As String,  _
                    ByVal Original_販売員コード As String,  _
                    ByVal Original_ターゲット属性 As String,  _
                    ByVal Original_ターゲット属性補助 As String,  _
                    ByVal Original_商品コード_ＧＴＩＮ As String,  _
                    ByVal Original_取引先型番 As String,  _
                    ByVal Original_取引先型番補助 As String,  _
                    ByVal Original_商品名称 As String,  _
                    ByVal Original_商品名称半角カナ As String,  _
                    ByVal Original_メーカーカラーコード As String,  _
                    ByVal Original_カラー名称半角カナ As String,  _
                    ByVal Original_カラー名称 As String,  _
                    ByVal Original_メーカーサイズコード As String,  _
                    ByVal Original_サイズ名称半角カナ As String,  _
                    ByVal Original_サイズ名称 As String,  _
                    ByVal Original_小売指示売単価税抜 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_小売指示売単価税込 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_販売場所区分 As String,  _
                    ByVal Original_初回作成日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_最終更新日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_単品ダラー区分 As String) As Integer
            If (SEQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SEQ.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (百貨店企業コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(百貨店企業コード,String)
            End If
            If (百貨店企業名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(百貨店企業名,String)
            End If
            If (仕入企業ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(仕入企業ＧＬＮ,String)
            End If
            If (仕入企業コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(仕入企業コード,String)
            End If
            If (仕入企業名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(仕入企業名,String)
            End If
            If (計上店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(計上店舗ＧＬＮ,String)
            End If
            If (計上店舗名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(計上店舗名,String)
            End If
            If (解約店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(解約店舗ＧＬＮ,String)
            End If
            If (解約店舗名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(解約店舗名,String)
            End If
            If (仕入企業事業所ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(仕入企業事業所ＧＬＮ,String)
            End If
            If (仕入企業事業所コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(仕入企業事業所コード,String)
            End If
            If (データ処理番号.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(データ処理番号.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (売上取引区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(売上取引区分,String)
            End If
            If (発生計上区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(発生計上区分,String)
            End If
            If (売上日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(売上日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (販売時刻.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(販売時刻.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (POS番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(POS番号,String)
            End If
            If (POSレシート番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(POSレシート番号,String)
            End If
            If (販売場所コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(販売場所コード,String)
            End If
            If (品別番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(品別番号,String)
            End If
            If (百貨店商品コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(百貨店商品コード,String)
            End If
            If (百貨店商品補助コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(百貨店商品補助コード,String)
            End If
            If (取引条件コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(取引条件コード,String)
            End If
            If (売上数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(売上数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (実売単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(実売単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (実売単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(実売単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (実売金額税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(実売金額税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (実売金額税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(実売金額税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (値引額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(値引額.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            End If
            If (割引額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(割引額.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (仕入区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(仕入区分,String)
            End If
            If (_プロパー_セール区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(_プロパー_セール区分,String)
            End If
            If (社販区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(社販区分,String)
            End If
            If (外商販売区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(外商販売区分,String)
            End If
            If (販売員コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(販売員コード,String)
            End If
            If (ターゲット属性 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(ターゲット属性,String)
            End If
            If (ターゲット属性補助 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ターゲット属性補助,String)
            End If
            If (商品コード_ＧＴＩＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(商品コード_ＧＴＩＮ,String)
            End If
            If (取引先型番 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(取引先型番,String)
            End If
            If (取引先型番補助 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(取引先型番補助,String)
            End If
            If (商品名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(商品名称,String)
            End If
            If (商品名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(商品名称半角カナ,String)
            End If
            If (メーカーカラーコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(メーカーカラーコード,String)
            End If
            If (カラー名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(カラー名称半角カナ,String)
            End If
            If (カラー名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(カラー名称,String)
            End If
            If (メーカーサイズコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(メーカーサイズコード,String)
            End If
            If (サイズ名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(サイズ名称半角カナ,String)
            End If
            If (サイズ名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(サイズ名称,String)
            End If
            If (小売指示売単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(小売指示売単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = System.DBNull.Value
            End If
            If (小売指示売単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(小売指示売単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = System.DBNull.Value
            End If
            If (販売場所区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(販売場所区分,String)
            End If
            If (初回作成日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(初回作成日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = System.DBNull.Value
            End If
            If (最終更新日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(最終更新日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = System.DBNull.Value
            End If
            If (単品ダラー区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(単品ダラー区分,String)
            End If
            If (Original_SEQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_SEQ.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = System.DBNull.Value
            End If
            If (Original_百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_百貨店企業ＧＬＮ,String)
            End If
            If (Original_百貨店企業コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_百貨店企業コード,String)
            End If
            If (Original_百貨店企業名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_百貨店企業名,String)
            End If
            If (Original_仕入企業ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_仕入企業ＧＬＮ,String)
            End If
            If (Original_仕入企業コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_仕入企業コード,String)
            End If
            If (Original_仕入企業名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_仕入企業名,String)
            End If
            If (Original_計上店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_計上店舗ＧＬＮ,String)
            End If
            If (Original_計上店舗名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_計上店舗名,String)
            End If
            If (Original_解約店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_解約店舗ＧＬＮ,String)
            End If
            If (Original_解約店舗名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_解約店舗名,String)
            End If
            If (Original_仕入企業事業所ＧＬＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_仕入企業事業所ＧＬＮ,String)
            End If
            If (Original_仕入企業事業所コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_仕入企業事業所コード,String)
            End If
            If (Original_データ処理番号.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_データ処理番号.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = System.DBNull.Value
            End If
            If (Original_売上取引区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_売上取引区分,String)
            End If
            If (Original_発生計上区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_発生計上区分,String)
            End If
            If (Original_売上日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_売上日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = System.DBNull.Value
            End If
            If (Original_販売時刻.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_販売時刻.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = System.DBNull.Value
            End If
            If (Original_POS番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_POS番号,String)
            End If
            If (Original_POSレシート番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_POSレシート番号,String)
            End If
            If (Original_販売場所コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_販売場所コード,String)
            End If
            If (Original_品別番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_品別番号,String)
            End If
            If (Original_百貨店商品コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_百貨店商品コード,String)
            End If
            If (Original_百貨店商品補助コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_百貨店商品補助コード,String)
            End If
            If (Original_取引条件コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_取引条件コード,String)
            End If
            If (Original_売上数量.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_売上数量.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = System.DBNull.Value
            End If
            If (Original_実売単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_実売単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = System.DBNull.Value
            End If
            If (Original_実売単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_実売単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = System.DBNull.Value
            End If
            If (Original_実売金額税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_実売金額税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = System.DBNull.Value
            End If
            If (Original_実売金額税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_実売金額税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = System.DBNull.Value
            End If
            If (Original_値引額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_値引額.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = System.DBNull.Value
            End If
            If (Original_割引額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_割引額.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = System.DBNull.Value
            End If
            If (Original_仕入区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_仕入区分,String)
            End If
            If (_Original_プロパー_セール区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(_Original_プロパー_セール区分,String)
            End If
            If (Original_社販区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_社販区分,String)
            End If
            If (Original_外商販売区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_外商販売区分,String)
            End If
            If (Original_販売員コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_販売員コード,String)
            End If
            If (Original_ターゲット属性 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_ターゲット属性,String)
            End If
            If (Original_ターゲット属性補助 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_ターゲット属性補助,String)
            End If
            If (Original_商品コード_ＧＴＩＮ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_商品コード_ＧＴＩＮ,String)
            End If
            If (Original_取引先型番 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_取引先型番,String)
            End If
            If (Original_取引先型番補助 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_取引先型番補助,String)
            End If
            If (Original_商品名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_商品名称,String)
            End If
            If (Original_商品名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_商品名称半角カナ,String)
            End If
            If (Original_メーカーカラーコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_メーカーカラーコード,String)
            End If
            If (Original_カラー名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_カラー名称半角カナ,String)
            End If
            If (Original_カラー名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_カラー名称,String)
            End If
            If (Original_メーカーサイズコード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_メーカーサイズコード,String)
            End If
            If (Original_サイズ名称半角カナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_サイズ名称半角カナ,String)
            End If
            If (Original_サイズ名称 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_サイズ名称,String)
            End If
            If (Original_小売指示売単価税抜.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_小売指示売単価税抜.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = System.DBNull.Value
            End If
            If (Original_小売指示売単価税込.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_小売指示売単価税込.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = System.DBNull.Value
            End If
            If (Original_販売場所区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_販売場所区分,String)
            End If
            If (Original_初回作成日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_初回作成日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = System.DBNull.Value
            End If
            If (Original_最終更新日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_最終更新日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = System.DBNull.Value
            End If
            If (Original_単品ダラー区分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_単品ダラー区分,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
