' Writes one row through the adapter's insert command and returns the number of rows the command
' reports as affected. The single Insert method copies its 26 arguments, in order, into
' InsertCommand parameters 0 to 25. A string argument of Nothing, or a date or decimal argument
' with no value, is sent as DBNull. The method opens the command's connection if it is not already
' open. It closes the connection afterwards only if it was closed on entry, so a caller that keeps
' the connection open keeps control of it.
Namespace dsDaoTableAdapters
    
    Partial Public Class 売上レシート明細TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        ''' <summary>
        ''' The DataObjectMethod attribute marks this as the default Insert method for data-binding
        ''' tools. Each argument is bound by position, not by name, so the order of the arguments
        ''' must match the order of the parameters in InsertCommand. If a column is added or
        ''' removed, the argument list and every index below must be shifted together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal 百貨店企業コード As String, ByVal 計上店舗ＧＬＮ As String, ByVal 計上店舗名 As String, ByVal 売上取引区分 As String, ByVal 発生計上区分 As String, ByVal 売上日 As Global.System.Nullable(Of Date), ByVal 販売時刻 As Global.System.Nullable(Of Date), ByVal POS番号 As String, ByVal POSレシート番号 As String, ByVal 品別番号 As String, ByVal 百貨店商品コード As String, ByVal 百貨店商品補助コード As String, ByVal 取引条件コード As String, ByVal 売上数量 As Global.System.Nullable(Of Decimal), ByVal 実売単価税抜 As Global.System.Nullable(Of Decimal), ByVal 実売単価税込 As Global.System.Nullable(Of Decimal), ByVal 実売金額税抜 As Global.System.Nullable(Of Decimal), ByVal 実売金額税込 As Global.System.Nullable(Of Decimal), ByVal 値引額 As Global.System.Nullable(Of Decimal), ByVal 割引額 As Global.System.Nullable(Of Decimal), ByVal 商品コード_ＧＴＩＮ As String, ByVal 取引先型番 As String, ByVal 商品名称 As String, ByVal カラー名称 As String, ByVal サイズ名称 As String, ByVal 単品ダラー区分 As String) As Integer
            ' String arguments map Nothing to DBNull. An empty string is not Nothing, so it is
            ' stored as an empty string rather than as null. The same pattern repeats for every
            ' string argument that follows.
            If (百貨店企業コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(百貨店企業コード,String)
            End If
            If (計上店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(計上店舗ＧＬＮ,String)
            End If
            If (計上店舗名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(計上店舗名,String)
            End If
            If (売上取引区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(売上取引区分,String)
            End If
            If (発生計上区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(発生計上区分,String)
            End If
            ' Nullable dates test HasValue, so the branches are in the opposite order from the
            ' string checks, with the same effect. For example, a 売上日 with no value goes to
            ' parameter 5 as DBNull. A present 売上日 is passed through unchanged, time part
            ' included.
            If (売上日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(売上日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (販売時刻.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(販売時刻.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (POS番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(POS番号,String)
            End If
            If (POSレシート番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(POSレシート番号,String)
            End If
            If (品別番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(品別番号,String)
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
            ' Decimal quantities and amounts follow the nullable rule. A value of zero still has
            ' HasValue true, so 0 is stored as 0 and not as null. Only a missing value becomes
            ' DBNull.
            If (売上数量.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(売上数量.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (実売単価税抜.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(実売単価税抜.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (実売単価税込.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(実売単価税込.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (実売金額税抜.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(実売金額税抜.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (実売金額税込.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(実売金額税込.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (値引額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(値引額.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (割引額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(割引額.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            ' From index 20 onward the remaining arguments are strings again, bound to parameters
            ' 20 to 25 in the same positional order.
            If (商品コード_ＧＴＩＮ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(商品コード_ＧＴＩＮ,String)
            End If
            If (取引先型番 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(取引先型番,String)
            End If
            If (商品名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(商品名称,String)
            End If
            If (カラー名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(カラー名称,String)
            End If
            If (サイズ名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(サイズ名称,String)
            End If
            If (単品ダラー区分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(単品ダラー区分,String)
            End If
            ' The state is captured before any change so that the Finally block can restore it.
            ' This lets the method tell whether it opened the connection itself.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flag set, so the Open bit is tested with And. For example, a
            ' Closed state (0) And Open (1) gives 0, which is not Open, so the connection is
            ' opened. A state of Open (1) gives 1, so Open is skipped and an already-open
            ' connection is not reopened.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of affected rows, and that count is handed
                ' straight back to the caller. If the command throws, the exception leaves the
                ' method, but the Finally block still runs first.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The connection is closed only when this method was the one that opened it. A
                ' connection the caller had already opened, for example to run several inserts
                ' together, stays open after the insert.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
