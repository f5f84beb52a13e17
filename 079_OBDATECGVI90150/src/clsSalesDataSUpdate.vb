Imports OBDATEC.FW.SystemInfo.clsSystemStructure
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' Receive import of ＰＯＳ売上_商品別集計 files (the translator's 売上報告（単品別）受信CSV, 67 fields a
''' line): the file replaces the 売上商品別集計 rows of each sales day and store it holds, one row per
''' line (the rows I30110 lists).
''' </summary>
Public Class clsSalesDataSUpdate

    Private Const C_商品別集計項目数 As Long = 67

    ''' <summary>
    ''' Zero-based field positions within one CSV record. Fields 0 to 20 are not read by this class.
    ''' </summary>
    Private Enum 商品別集計メッセージ
        百貨店企業ＧＬＮ = 21
        計上店舗ＧＬＮ = 29
        商品コード_ＧＴＩＮ = 40
        取引先型番 = 41
        品別番号 = 43
        取引条件コード = 44
        百貨店商品コード = 45
        商品名称 = 46
        カラー名称 = 50
        サイズ名称 = 54
        百貨店商品補助コード = 56
        実売単価税抜 = 57
        実売単価税込 = 60
        値引額 = 62
        実売金額税抜 = 63
        実売金額税込 = 64
        売上数量 = 65
        売上日 = 66
    End Enum

    ''' <summary>
    ''' Makes two passes over the file. The first checks the field count of every record, and the
    ''' second writes to the database in one transaction. Returns X000 on success, X001 for a wrong
    ''' field count and X999 on an exception.
    ''' </summary>
    Public Shared Function SalesDataSUpdate(ByVal 処理ファイル名 As String) As 処理結果

        Dim Abort As Boolean = False
        Dim RowCount As Long = 0
        Dim ImportCount As Long = 0
        Dim ProgressCount As Integer = 0
        Dim CN As ADODB.Connection = Nothing
        Dim frm As New frmProgress
        frm.Show()

        frm.Lbl_状況.Text = "ＰＯＳ売上_商品別集計データチェック中"
        frm.Refresh()

        SalesDataSUpdate.ExecCount = 0
        SalesDataSUpdate.ReturnCode = ""
        SalesDataSUpdate.ErrorMessage = ""

        Dim tfp As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Try
            tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            tfp.TextFieldType = FileIO.FieldType.Delimited
            tfp.SetDelimiters(",")

            While Not tfp.EndOfData
                RowCount = RowCount + 1
                Dim Row As String() = tfp.ReadFields()
                'レコード項目数チェック
                If Row.Count <> C_商品別集計項目数 Then
                    Abort = True
                    SalesDataSUpdate.ExecCount = 0
                    SalesDataSUpdate.ReturnCode = "X001"
                    SalesDataSUpdate.ErrorMessage = CStr(RowCount) & "レコード目の項目数が正しくありません。(項目数:" & Row.Count & ")"
                    Exit While
                End If
                ProgressCount = ProgressCount + 1
                If ProgressCount > 100 Then ProgressCount = 0
                frm.pgb_進行状況.Value = ProgressCount
                frm.pgb_進行状況.Refresh()
            End While
            tfp.Close()

            If Abort = False Then
                frm.Lbl_状況.Text = "ＰＯＳ売上_商品別集計データ更新中"
                frm.Refresh()
                tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                tfp.TextFieldType = FileIO.FieldType.Delimited
                tfp.SetDelimiters(",")

                CN = New ADODB.Connection
                CN.Open(clsAppConfig.GetDB接続文字列)
                CN.BeginTrans()
                Dim 置換済 As New List(Of String)

                While Not tfp.EndOfData
                    Dim Row As String() = tfp.ReadFields()
                    ImportCount = ImportCount + 1
                    Fs_売上商品別集計更新(CN, Row, 置換済)
                    frm.pgb_進行状況.Value = CInt(ImportCount / RowCount * 100)
                    frm.pgb_進行状況.Refresh()
                End While

                CN.CommitTrans()
                CN.Close()
                tfp.Close()

                SalesDataSUpdate.ExecCount = ImportCount
                SalesDataSUpdate.ReturnCode = "X000"
                SalesDataSUpdate.ErrorMessage = "正常終了"
            End If
            frm.Close()

        Catch ex As Exception
            If tfp IsNot Nothing Then tfp.Close()
            If CN IsNot Nothing AndAlso CN.State <> 0 Then
                CN.RollbackTrans()
                CN.Close()
            End If
            frm.CsShowExceptionMessage(ex)
            frm.Close()
            SalesDataSUpdate.ExecCount = ImportCount
            SalesDataSUpdate.ReturnCode = "X999"
            SalesDataSUpdate.ErrorMessage = "例外発生:" & ex.Message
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
    ''' Adds the record's row; the first record of a sales day and store in the file first removes
    ''' the rows that day and store had.
    ''' </summary>
    Private Shared Sub Fs_売上商品別集計更新(ByVal CN As ADODB.Connection, ByVal Row As String(), ByVal 置換済 As List(Of String))
        Dim 売上日 As Date = CDate(Row(商品別集計メッセージ.売上日))
        Dim 対象 As Object() = New Object() {売上日, Row(商品別集計メッセージ.百貨店企業ＧＬＮ), Row(商品別集計メッセージ.計上店舗ＧＬＮ)}
        Dim resultRS As ADODB.Recordset = Fs_レコードセット(CN, "SELECT * FROM 売上商品別集計 WHERE 売上日 = ? AND 百貨店企業ＧＬＮ = ? AND 計上店舗ＧＬＮ = ?", 対象)
        Dim キー As String = 売上日.ToString("yyyyMMdd") & vbTab & CStr(対象(1)) & vbTab & CStr(対象(2))
        If Not 置換済.Contains(キー) Then
            While Not resultRS.EOF
                resultRS.Delete()
                resultRS.MoveNext()
            End While
            置換済.Add(キー)
        End If
        resultRS.AddNew()
        resultRS.Fields("売上日").Value = 売上日
        For Each 項目 As String In New String() {"百貨店企業ＧＬＮ", "計上店舗ＧＬＮ", "品別番号", "百貨店商品コード", "百貨店商品補助コード", "取引条件コード", _
                                                 "商品コード_ＧＴＩＮ", "取引先型番", "商品名称", "カラー名称", "サイズ名称", "実売単価税抜", "実売単価税込", _
                                                 "売上数量", "実売金額税抜", "実売金額税込", "値引額"}
            ' Each column takes the field of the same name.
            resultRS.Fields(項目).Value = Fs_値(Row(CInt([Enum].Parse(GetType(商品別集計メッセージ), 項目))))
        Next
        resultRS.Update()
        resultRS.Close()
    End Sub

End Class
