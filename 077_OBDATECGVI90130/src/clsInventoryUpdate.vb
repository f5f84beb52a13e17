' Imports a comma-separated store-stock file of 59-field records into 店頭在庫履歴. InventoryUpdate
' first checks every record's field count. Only if all pass does it reopen the file and write each
' line through Fs_店頭在庫履歴更新, inside one ADODB transaction that is committed after the last line.
' That method finds or adds the row through Fs_レコードセット and turns blank fields into Null with Fs_値.
Imports OBDATEC.FW.SystemInfo.clsSystemStructure
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' Receive import of 店頭在庫 files (the translator's 在庫報告受信CSV, 59 fields a line): each line
''' writes one 店頭在庫履歴 row (store, 品別番号, product and stock date), the rows I50100 lists.
''' </summary>
Public Class clsInventoryUpdate

    ''' <summary>
    ''' The enum values below are zero-based indexes into each record's field array, so 58, the
    ''' highest, is the last field.
    ''' </summary>
    Private Const C_店頭在庫項目数 As Long = 59

    ''' <summary>
    ''' Member names double as 店頭在庫履歴 column names for the Enum.Parse lookup in Fs_店頭在庫履歴更新.
    ''' Positions with no member are never read.
    ''' </summary>
    Private Enum 店頭在庫メッセージ
        百貨店企業ＧＬＮ = 21
        百貨店企業コード = 22
        百貨店企業名 = 23
        仕入企業ＧＬＮ = 24
        仕入企業コード = 25
        仕入企業名 = 26
        在庫店舗ＧＬＮ = 29
        在庫店舗名 = 30
        仕入区分 = 32
        商品コード_ＧＴＩＮ = 35
        取引先型番 = 36
        取引先型番補助 = 37
        品別番号 = 38
        取引条件コード = 39
        百貨店商品コード = 40
        商品名称 = 41
        商品名称半角カナ = 42
        メーカーカラーコード = 43
        カラー名称 = 45
        カラー名称半角カナ = 46
        メーカーサイズコード = 47
        サイズ名称 = 49
        サイズ名称半角カナ = 50
        百貨店商品補助コード = 51
        メーカー希望小売価格税込 = 52
        小売指示売単価税込 = 53
        メーカー希望小売価格税抜 = 54
        小売指示売単価税抜 = 55
        棚卸在庫数量 = 56
        帳簿在庫数量 = 57
        在庫日付 = 58
    End Enum

    ''' <summary>
    ''' Makes two passes over the file. The first checks the field count of every record, and the
    ''' second writes to the database in one transaction. Returns X000 on success, X001 for a wrong
    ''' field count and X999 on an exception.
    ''' </summary>
    Public Shared Function InventoryUpdate(ByVal 処理ファイル名 As String) As 処理結果

        Dim Abort As Boolean = False
        Dim RowCount As Long = 0
        Dim ImportCount As Long = 0
        Dim ProgressCount As Integer = 0
        Dim CN As ADODB.Connection = Nothing
        Dim frm As New frmProgress
        frm.Show()

        frm.Lbl_状況.Text = "店頭在庫データチェック中"
        frm.Refresh()

        InventoryUpdate.ExecCount = 0
        InventoryUpdate.ReturnCode = ""
        InventoryUpdate.ErrorMessage = ""

        Dim tfp As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Try
            tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            tfp.TextFieldType = FileIO.FieldType.Delimited
            tfp.SetDelimiters(",")

            While Not tfp.EndOfData
                RowCount = RowCount + 1
                Dim Row As String() = tfp.ReadFields()
                'レコード項目数チェック
                If Row.Count <> C_店頭在庫項目数 Then
                    ' The first bad record stops the check. The write pass is skipped, so the
                    ' database is untouched.
                    Abort = True
                    InventoryUpdate.ExecCount = 0
                    InventoryUpdate.ReturnCode = "X001"
                    InventoryUpdate.ErrorMessage = CStr(RowCount) & "レコード目の項目数が正しくありません。(項目数:" & Row.Count & ")"
                    Exit While
                End If
                ProgressCount = ProgressCount + 1
                ' The total is unknown in this pass, so the bar cycles 1 to 100 and then back to
                ' 0.
                If ProgressCount > 100 Then ProgressCount = 0
                frm.pgb_進行状況.Value = ProgressCount
                frm.pgb_進行状況.Refresh()
            End While
            tfp.Close()

            If Abort = False Then
                frm.Lbl_状況.Text = "店頭在庫データ更新中"
                frm.Refresh()
                tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                tfp.TextFieldType = FileIO.FieldType.Delimited
                tfp.SetDelimiters(",")

                CN = New ADODB.Connection
                CN.Open(clsAppConfig.GetDB接続文字列)
                ' All rows share this transaction, so any failure undoes the whole file.
                CN.BeginTrans()

                While Not tfp.EndOfData
                    Dim Row As String() = tfp.ReadFields()
                    ImportCount = ImportCount + 1
                    Fs_店頭在庫履歴更新(CN, Row)
                    ' Percent written, e.g. 50 of 200 records gives 25.
                    frm.pgb_進行状況.Value = CInt(ImportCount / RowCount * 100)
                    frm.pgb_進行状況.Refresh()
                End While

                CN.CommitTrans()
                CN.Close()
                tfp.Close()

                InventoryUpdate.ExecCount = ImportCount
                InventoryUpdate.ReturnCode = "X000"
                InventoryUpdate.ErrorMessage = "正常終了"
            End If
            frm.Close()

        Catch ex As Exception
            If tfp IsNot Nothing Then tfp.Close()
            ' A state other than 0 means the connection is open with its transaction pending,
            ' which is rolled back.
            If CN IsNot Nothing AndAlso CN.State <> 0 Then
                CN.RollbackTrans()
                CN.Close()
            End If
            frm.CsShowExceptionMessage(ex)
            frm.Close()
            InventoryUpdate.ExecCount = ImportCount
            InventoryUpdate.ReturnCode = "X999"
            InventoryUpdate.ErrorMessage = "例外発生:" & ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Opens an updatable recordset on SQL whose ? markers take the given values in order.
    ''' </summary>
    Private Shared Function Fs_レコードセット(ByVal CN As ADODB.Connection, ByVal SQLtxt As String, ByVal ParamArray 値() As Object) As ADODB.Recordset
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = CN
        cmd.CommandText = SQLtxt
        For Each v As Object In 値
            ' Each value is bound in order to a ? marker as an input wide-string parameter of up
            ' to 255 characters.
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, v))
        Next
        Dim resultRS As New ADODB.Recordset
        resultRS.Open(cmd, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        Return resultRS
    End Function

    ''' <summary>A blank field is stored as Null.</summary>
    Private Shared Function Fs_値(ByVal 項目 As String) As Object
        If Trim(項目) = "" Then Return DBNull.Value
        Return Trim(項目)
    End Function


    ''' <summary>
    ''' Writes (or rewrites) the record's stock row. The product code is the GTIN ("J"), or the
    ''' department store's product code where the GTIN is blank ("D").
    ''' </summary>
    Private Shared Sub Fs_店頭在庫履歴更新(ByVal CN As ADODB.Connection, ByVal Row As String())
        ' "J" when a GTIN is given, "D" when the GTIN field is blank.
        Dim 単品ダラー区分 As String = If(Trim(Row(店頭在庫メッセージ.商品コード_ＧＴＩＮ)) = "", "D", "J")
        ' Trimmed, so the lookup and the stored 商品コード carry no surrounding spaces.
        Dim 商品コード As String = Trim(If(単品ダラー区分 = "J", Row(店頭在庫メッセージ.商品コード_ＧＴＩＮ), Row(店頭在庫メッセージ.百貨店商品コード)))
        ' Key: department store, supplier, store, 品別番号, 商品コード and 在庫日付. CDate throws on an
        ' unreadable stock date, ending the import with X999 and a rollback.
        Dim resultRS As ADODB.Recordset = Fs_レコードセット(CN, _
            "SELECT * FROM 店頭在庫履歴 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 在庫店舗ＧＬＮ = ? AND 品別番号 = ? AND 商品コード = ? AND 在庫日付 = ?", _
            Row(店頭在庫メッセージ.百貨店企業ＧＬＮ), Row(店頭在庫メッセージ.仕入企業ＧＬＮ), Row(店頭在庫メッセージ.在庫店舗ＧＬＮ), _
            Row(店頭在庫メッセージ.品別番号), 商品コード, CDate(Row(店頭在庫メッセージ.在庫日付)))
        ' Key columns and 初回作成日 are written only for a new row. An existing row keeps them and
        ' takes the rest from this line, so if a line repeats in one file, the last one's values
        ' stay.
        If resultRS.EOF Then
            resultRS.AddNew()
            resultRS.Fields("百貨店企業ＧＬＮ").Value = Row(店頭在庫メッセージ.百貨店企業ＧＬＮ)
            resultRS.Fields("仕入企業ＧＬＮ").Value = Row(店頭在庫メッセージ.仕入企業ＧＬＮ)
            resultRS.Fields("在庫店舗ＧＬＮ").Value = Row(店頭在庫メッセージ.在庫店舗ＧＬＮ)
            resultRS.Fields("品別番号").Value = Row(店頭在庫メッセージ.品別番号)
            resultRS.Fields("商品コード").Value = 商品コード
            resultRS.Fields("在庫日付").Value = CDate(Row(店頭在庫メッセージ.在庫日付))
            resultRS.Fields("初回作成日").Value = Now
        End If
        ' 単品ダラー区分 and both stock quantities are rewritten on every import. A blank quantity
        ' becomes Null.
        resultRS.Fields("単品ダラー区分").Value = 単品ダラー区分
        resultRS.Fields("帳簿在庫数量").Value = Fs_値(Row(店頭在庫メッセージ.帳簿在庫数量))
        resultRS.Fields("棚卸在庫数量").Value = Fs_値(Row(店頭在庫メッセージ.棚卸在庫数量))
        ' Names must match enum members and columns. Enum.Parse throws on a missing one, giving
        ' X999. Key fields and quantities are set above and so do not appear here.
        For Each 項目 As String In New String() {"百貨店企業コード", "百貨店企業名", "仕入企業コード", "仕入企業名", "在庫店舗名", "仕入区分", _
                                                 "商品コード_ＧＴＩＮ", "取引先型番", "取引先型番補助", "取引条件コード", "百貨店商品コード", "百貨店商品補助コード", _
                                                 "商品名称", "商品名称半角カナ", "メーカーカラーコード", "カラー名称", "カラー名称半角カナ", _
                                                 "メーカーサイズコード", "サイズ名称", "サイズ名称半角カナ", "小売指示売単価税抜", "小売指示売単価税込", _
                                                 "メーカー希望小売価格税抜", "メーカー希望小売価格税込"}
            ' Each column takes the field of the same name.
            resultRS.Fields(項目).Value = Fs_値(Row(CInt([Enum].Parse(GetType(店頭在庫メッセージ), 項目))))
        Next
        ' Set on every write, so it marks the latest import that touched the row.
        resultRS.Fields("最終更新日").Value = Now
        resultRS.Update()
        resultRS.Close()
    End Sub

End Class
