Imports System.Data.OleDb
Imports OBDATEC.FW.Logger

Namespace dsDaoTableAdapters
    
    Partial Public Class 実績ヘダーTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店企業コード As String, ByVal 百貨店企業名 As String, ByVal 仕入企業ＧＬＮ As String, ByVal 仕入企業コード As String, ByVal 仕入企業名 As String, ByVal 送受信ステータス As Nullable(Of Short), ByVal ダラー単品区分 As String, ByVal 伝票番号 As String, ByVal 発注伝票番号 As String, ByVal 納品提案番号 As String, ByVal 発注集約管理番号 As String, ByVal 出荷伝票番号 As String, ByVal 販売場所コード As String, ByVal 品別番号 As String, ByVal 仕入区分 As String, ByVal 仕入区分名称 As String, ByVal 納入指定日 As Nullable(Of Date), ByVal 納入提案日 As Nullable(Of Date), ByVal 発注希望日 As Nullable(Of Date), ByVal 店出予定日 As Nullable(Of Date), ByVal 出荷予定日 As Nullable(Of Date), ByVal 納品予定日 As Nullable(Of Date), ByVal 発注日 As Nullable(Of Date), ByVal 納品検品日 As Nullable(Of Date), ByVal 発注形態 As String, ByVal 発注メモ As String, ByVal 仕入企業事業所ＧＬＮ As String, ByVal 仕入企業事業所コード As String, ByVal 販売場所区分 As String, ByVal 店出場所コード As String, ByVal 店出場所名 As String, ByVal 売場名 As String, ByVal 代行ＡＳＮ As String, ByVal ＡＳＮ作成者指示 As String, ByVal 納入形態 As String, ByVal 値札発行区分 As String, ByVal 値札方法 As String, ByVal 直接納品先ＧＬＮ As String, ByVal 直接納品場所名 As String, ByVal 納入先ＧＬＮ As String, ByVal 納入先名称 As String, ByVal 商品出荷元ＧＬＮ As String, ByVal 発注担当者コード As String, ByVal 発注担当者名 As String, ByVal 発注担当電話番号 As String, ByVal 発注承認者コード As String, ByVal 税区分 As String, ByVal 税率 As Nullable(Of Decimal), ByVal 検品条件 As String, ByVal 納品提案売価金額合計 As Nullable(Of Decimal), ByVal 納品提案原価金額合計 As Nullable(Of Decimal), ByVal 納品提案原価消費税金額合計 As Nullable(Of Decimal), ByVal 納品提案発注数量合計 As Nullable(Of Decimal), ByVal 発注伝票売価金額合計 As Nullable(Of Decimal), ByVal 発注伝票原価金額合計 As Nullable(Of Decimal), ByVal 発注伝票原価消費税金額合計 As Nullable(Of Decimal), ByVal 発注伝票発注数量合計 As Nullable(Of Decimal), ByVal 出荷伝票売価金額合計 As Nullable(Of Decimal), ByVal 出荷伝票原価金額合計 As Nullable(Of Decimal), ByVal 出荷伝票原価消費税金額合計 As Nullable(Of Decimal), ByVal 出荷伝票発注数量合計 As Nullable(Of Decimal), ByVal 検品受領伝票売価金額合計 As Nullable(Of Decimal), ByVal 検品受領伝票原価金額合計 As Nullable(Of Decimal), ByVal 検品受領伝票原価消費税金額合計 As Nullable(Of Decimal), ByVal 納品実検品数量 As Nullable(Of Decimal), ByVal 納品受入確定数量 As Nullable(Of Decimal), ByVal 初回作成日 As Nullable(Of Date), ByVal 最終更新日 As Nullable(Of Date)) As Integer
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (百貨店企業コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(百貨店企業コード,String)
            End If
            If (百貨店企業名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(百貨店企業名,String)
            End If
            If (仕入企業ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(仕入企業ＧＬＮ,String)
            End If
            If (仕入企業コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(仕入企業コード,String)
            End If
            If (仕入企業名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(仕入企業名,String)
            End If
            If (送受信ステータス.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(送受信ステータス.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (ダラー単品区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ダラー単品区分,String)
            End If
            If (伝票番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(伝票番号,String)
            End If
            If (発注伝票番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(発注伝票番号,String)
            End If
            If (納品提案番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(納品提案番号,String)
            End If
            If (発注集約管理番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(発注集約管理番号,String)
            End If
            If (出荷伝票番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(出荷伝票番号,String)
            End If
            If (販売場所コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(販売場所コード,String)
            End If
            If (品別番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(品別番号,String)
            End If
            If (仕入区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(仕入区分,String)
            End If
            If (仕入区分名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(仕入区分名称,String)
            End If
            If (納入指定日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(納入指定日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (納入提案日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(納入提案日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (発注希望日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(発注希望日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (店出予定日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(店出予定日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (出荷予定日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(出荷予定日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (納品予定日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(納品予定日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (発注日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(発注日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (納品検品日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(納品検品日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (発注形態 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(発注形態,String)
            End If
            If (発注メモ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(発注メモ,String)
            End If
            If (仕入企業事業所ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(仕入企業事業所ＧＬＮ,String)
            End If
            If (仕入企業事業所コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(仕入企業事業所コード,String)
            End If
            If (販売場所区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(販売場所区分,String)
            End If
            If (店出場所コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(店出場所コード,String)
            End If
            If (店出場所名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(店出場所名,String)
            End If
            If (売場名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(売場名,String)
            End If
            If (代行ＡＳＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(代行ＡＳＮ,String)
            End If
            If (ＡＳＮ作成者指示 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ＡＳＮ作成者指示,String)
            End If
            If (納入形態 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(納入形態,String)
            End If
            If (値札発行区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(値札発行区分,String)
            End If
            If (値札方法 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(値札方法,String)
            End If
            If (直接納品先ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(直接納品先ＧＬＮ,String)
            End If
            If (直接納品場所名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(直接納品場所名,String)
            End If
            If (納入先ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(納入先ＧＬＮ,String)
            End If
            If (納入先名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(納入先名称,String)
            End If
            If (商品出荷元ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(商品出荷元ＧＬＮ,String)
            End If
            If (発注担当者コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(発注担当者コード,String)
            End If
            If (発注担当者名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(発注担当者名,String)
            End If
            If (発注担当電話番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(発注担当電話番号,String)
            End If
            If (発注承認者コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(発注承認者コード,String)
            End If
            If (税区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(税区分,String)
            End If
            If (税率.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(税率.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = System.DBNull.Value
            End If
            If (検品条件 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(検品条件,String)
            End If
            If (納品提案売価金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(納品提案売価金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = System.DBNull.Value
            End If
            If (納品提案原価金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(納品提案原価金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = System.DBNull.Value
            End If
            If (納品提案原価消費税金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(納品提案原価消費税金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = System.DBNull.Value
            End If
            If (納品提案発注数量合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(納品提案発注数量合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = System.DBNull.Value
            End If
            If (発注伝票売価金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(発注伝票売価金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = System.DBNull.Value
            End If
            If (発注伝票原価金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(発注伝票原価金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = System.DBNull.Value
            End If
            If (発注伝票原価消費税金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(発注伝票原価消費税金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = System.DBNull.Value
            End If
            If (発注伝票発注数量合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(発注伝票発注数量合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = System.DBNull.Value
            End If
            If (出荷伝票売価金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(出荷伝票売価金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = System.DBNull.Value
            End If
            If (出荷伝票原価金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(出荷伝票原価金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = System.DBNull.Value
            End If
            If (出荷伝票原価消費税金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(出荷伝票原価消費税金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = System.DBNull.Value
            End If
            If (出荷伝票発注数量合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(出荷伝票発注数量合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = System.DBNull.Value
            End If
            If (検品受領伝票売価金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(検品受領伝票売価金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = System.DBNull.Value
            End If
            If (検品受領伝票原価金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(検品受領伝票原価金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = System.DBNull.Value
            End If
            If (検品受領伝票原価消費税金額合計.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(検品受領伝票原価消費税金額合計.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = System.DBNull.Value
            End If
            If (納品実検品数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(納品実検品数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = System.DBNull.Value
            End If
            If (納品受入確定数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(納品受入確定数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = System.DBNull.Value
            End If
            If (初回作成日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(初回作成日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = System.DBNull.Value
            End If
            If (最終更新日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(最終更新日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
