' Imports a comma-separated pattern file into the database and shows the 百貨店企業マスタ table in a grid.
' Ps_一覧表示 fills the grid on load and again after each successful import. Btn_取込_Click lets the
' user pick a file and then calls Ff_パターンファイル取込実行. That function reads the first line as one
' 百貨店企業マスタ row of 41 fields and each later line as one 百貨店情報マスタ store row, all inside one ADODB
' transaction. Its integer result (C_OK, C_キャンセル, C_エラー, C_例外) decides which message the click
' handler shows, and the transaction is committed only after every line has been written.
Imports System.Data.OleDb
Imports System.IO
Imports System.Text

Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmDialogBase

    ''' <summary>パターンファイル項目数(百貨店情報)</summary>
    Private Const C_百貨店パターンファイル項目数 As Long = 41

    ''' <summary>処理結果：正常</summary>
    Private Const C_OK As Integer = 0

    ''' <summary>処理結果：キャンセル</summary>
    Private Const C_キャンセル As Integer = 1

    ''' <summary>処理結果：エラー</summary>
    Private Const C_エラー As Integer = 2

    ''' <summary>処理結果：例外</summary>
    Private Const C_例外 As Integer = 9

    ''' <summary>パターンファイル項目数(店舗情報)</summary>
    Private Const C_店舗パターンファイル項目数 As Long = 5

    ''' <summary>パターンファイル（百貨店情報）列挙</summary>
    Private Enum 百貨店パターンファイル
        百貨店企業ＧＬＮ = 0                '00
        百貨店企業コード                    '01
        百貨店企業名                        '02
        品別番号桁数                        '03
        品別番号百貨店名                    '04
        百貨店商品コード桁数                '05
        百貨店商品コード百貨店名            '06
        百貨店商品補助コード桁数            '07
        百貨店商品補助コード百貨店名        '08
        取引条件コード桁数                  '09
        取引条件コード百貨店名              '10
        販売場所コード桁数                  '11
        店出場所コード桁数                  '12
        伝票形式                            '13
        伝票最大行                          '14
        伝票行集約単位                      '15
        品別番号欄印字項目定義              '16
        明細行商品欄印字項目定義            '17
        摘要欄印字項目定義１                '18
        摘要欄印字項目定義２                '19
        摘要欄印字項目定義３                '20
        摘要欄印字項目定義４                '21
        店別商品マスタ設定                  '22
        送信先店舗ＧＬＮ                    '23
        送信先店舗コード                    '24
        商品マスタ_VER                      '25
        納品提案_VER                        '26
        搬入提案_VER                        '27
        発注_VER                            '28
        搬入依頼_VER                        '29
        入荷予定_伝票_VER                   '30
        搬入予定_伝票_VER                   '31
        検品受領_伝票_VER                   '32
        搬入確認_伝票_VER                   '33
        仕入計上_VER                        '34
        支払案内_VER                        '35
        POS売上_レシート単位_VER            '36
        店頭在庫_VER                        '37
        値札発行指示_VER                    '38
        在庫需要状況_VER                    '39
        パターンファイルバージョン          '40
    End Enum

    ''' <summary>パターンファイル（店舗情報）列挙</summary>
    Private Enum 店舗パターンファイル
        百貨店企業ＧＬＮ = 0                '00
        百貨店店舗ＧＬＮ                    '01
        百貨店店舗コード                    '02
        百貨店店舗名                        '03
        百貨店店舗略称名                    '04
    End Enum

    Public Sub New()
        InitializeComponent()
        mIsCheckKigyoMst = False
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '画面の初期化----------------------------------------------------------------------------------

        Me.setTitle("パターンファイル取込")
        '----------------------------------------------------------------------------------------------
        '一覧テーブルより表示
        '----------------------------------------------------------------------------------------------
        Call Ps_一覧表示()
    End Sub

    '''--------------------------------------------------------------------------------------
    ''' <summary>
    '''     一覧表示</summary>
    ''' <remarks>
    '''     バック処理で直接ｸﾞﾘｯﾄﾞへのデータセットを行っている為状態を再表示する。</remarks>
    '''--------------------------------------------------------------------------------------
    Private Sub Ps_一覧表示()
        ' Reads the whole 百貨店企業マスタ table sorted by 百貨店企業ＧＬＮ and binds it to the grid; on any
        ' failure the exception message is shown and the grid keeps its previous contents.
        Try
            Dim suQueryBuilder As New StringBuilder
            Dim suSQL As String = String.Empty

            ' 百貨店企業マスタ取得
            suQueryBuilder.Append("SELECT * FROM 百貨店企業マスタ ORDER BY 百貨店企業ＧＬＮ")
            suSQL = suQueryBuilder.ToString

            Dim aoConnection As New System.Data.OleDb.OleDbConnection(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列)
            Dim aoAdapter As New OleDbDataAdapter(suSQL, aoConnection)
            Dim aoDs As New DataSet

            ' Fill opens the connection itself when it is closed and closes it again afterwards,
            ' so it is not opened explicitly here.
            aoAdapter.Fill(aoDs, "百貨店企業マスタ")
            ' Assigning a freshly filled table as DataSource is what refreshes the grid after an
            ' import.
            Mrs_パターンファイル一覧.DataSource = aoDs.Tables("百貨店企業マスタ")

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>パターンファイル指定クリック</summary>
    Private Sub Btn_取込_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Btn_取込.Click
        'ボタンのログを取る
        Me.WriteBtnPushLog(sender, False)

        ' Nothing happens if the dialog is cancelled. The chosen path is read again by
        ' Ff_パターンファイル取込実行 through Ofd_パターンファイル指定.FileName.
        If Ofd_パターンファイル指定.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only C_OK reloads the grid; C_キャンセル and C_例外 fall through to Case Else without a
            ' message.
            Select Case Ff_パターンファイル取込実行()
                Case C_OK
                    Me.CsShowInfomationMessage("rI1025：パターンファイルを取込みました。", "")
                    Call Ps_一覧表示()
                Case C_エラー
                    Me.CsShowErrMessage("rE2029：パターンファイルが不正である為、取込み出来ません。", "")
                    Exit Select
                Case Else
            End Select
        End If

    End Sub

    '''--------------------------------------------------------------------------------------
    ''' <summary>
    '''     パターンファイル取込み実行</summary>
    ''' <remarks></remarks>
    '''--------------------------------------------------------------------------------------
    Private Function Ff_パターンファイル取込実行() As Integer
        ' Declared outside Try so the Finally block can close the parser and roll back;
        ' aoConnection is still Nothing if an exception occurs before it is created.
        Dim aoTextFileFieldParser As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim aoConnection As ADODB.Connection
        Dim aoQueryBuilder As StringBuilder
        Dim asSQL As String
        Dim aoRecord As ADODB.Recordset

        Try
            ' Encoding.Default is the system ANSI code page, so the file must use that encoding
            ' for its text to read correctly. A missing or unreadable file raises an IOException,
            ' which is reported as C_エラー.
            aoTextFileFieldParser = New Microsoft.VisualBasic.FileIO.TextFieldParser(Ofd_パターンファイル指定.FileName, System.Text.Encoding.Default)
            'デフォルトはfixedWidthなのでDelimitedに変換
            aoTextFileFieldParser.TextFieldType = FileIO.FieldType.Delimited
            ' Quoted fields containing commas still split correctly, because
            ' HasFieldsEnclosedInQuotes keeps its default of True.
            aoTextFileFieldParser.SetDelimiters(",")

            ' An empty file is rejected before any connection is opened.
            If aoTextFileFieldParser.EndOfData Then
                Return C_エラー
            End If

            aoConnection = New ADODB.Connection
            aoQueryBuilder = New StringBuilder
            asSQL = String.Empty
            aoRecord = New ADODB.Recordset

            aoConnection.Open(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
            ' Every insert and update below runs in this one transaction, so a bad line anywhere
            ' in the file leaves both tables unchanged.
            aoConnection.BeginTrans()

            Dim temp() As String

            ' The first line holds the company record. For example, a line with 40 fields fails
            ' the count check and returns C_エラー.
            temp = aoTextFileFieldParser.ReadFields()

            '百貨店パターンファイル項目数と同じであるか
            If temp.Count <> C_百貨店パターンファイル項目数 Then
                Return C_エラー
            End If

            '事前チェック
            aoQueryBuilder.Append("SELECT * FROM 百貨店企業マスタ ")
            ' Single quotes in the GLN are doubled so that the value stays inside the SQL string
            ' literal.
            aoQueryBuilder.Append("WHERE  百貨店企業ＧＬＮ   = '" & Replace(temp(CInt(百貨店パターンファイル.百貨店企業ＧＬＮ)), "'", "''") & "'")
            asSQL = aoQueryBuilder.ToString

            ' A dynamic cursor with pessimistic locking lets the same recordset either edit the
            ' found row or append a new one and write it back with Update.
            aoRecord.Open(asSQL, aoConnection, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
            ' EOF means no company row with this GLN exists, so the user is asked once and a new
            ' row is started; otherwise the stored and file versions are compared to choose the
            ' confirmation message.
            If aoRecord.EOF = True Then
                If CsShowQuestionMessage("rQ1016：パターンファイルを取込みます。よろしいですか？", "確認") <> _
                    System.Windows.Forms.DialogResult.OK Then
                    Return C_キャンセル
                End If

                aoRecord.AddNew()
                aoRecord.Fields("百貨店企業ＧＬＮ").Value = temp(CInt(百貨店パターンファイル.百貨店企業ＧＬＮ))

                'CSVとレコードのバージョンチェック
            Else
                Dim suMessage As String = String.Empty

                ' Both versions are parsed with CDec, so a stored 1.0 and a file value of 1.00
                ' count as equal. An empty or non-numeric version on either side raises an
                ' exception that ends as C_例外.
                If CDec(aoRecord.Fields("パターンファイルバージョン").Value.ToString) = _
                    CDec(temp(CInt(百貨店パターンファイル.パターンファイルバージョン))) Then
                    suMessage = "rQ1017：既に取込み済みのパターンファイルです。" & vbCrLf & _
                        "店舗情報を変更している場合は、パターンファイルで上書きされます。" & vbCrLf & _
                        "パターンファイルの取込みを実行しますか？"
                ElseIf CDec(aoRecord.Fields("パターンファイルバージョン").Value.ToString) < _
                    CDec(temp(CInt(百貨店パターンファイル.パターンファイルバージョン))) Then
                    suMessage = "rQ1018：パターンファイルのバージョンアップを行います。" & vbCrLf & _
                        "店舗情報を変更している場合は、パターンファイルで上書きされます。" & vbCrLf & _
                        "パターンファイルの取込みを実行しますか？"
                ElseIf CDec(aoRecord.Fields("パターンファイルバージョン").Value.ToString) > _
                        CDec(temp(CInt(百貨店パターンファイル.パターンファイルバージョン))) Then
                    suMessage = "rQ1019：取込済みのバージョンより古いバージョンのパターンファイルが選択されました。" & vbCrLf & _
                        "取込みを実行すると古いバージョンで上書きされます。" & vbCrLf & _
                        "パターンファイルの取込みを実行しますか？"
                End If

                ' Any answer other than OK returns C_キャンセル; the Finally block then rolls back,
                ' although nothing has been written at this point.
                If CsShowQuestionMessage(suMessage, "確認") <> _
                    System.Windows.Forms.DialogResult.OK Then
                    Return C_キャンセル
                End If
            End If

            ' From here the same assignments serve both a new row and an existing one, overwriting
            ' each mapped column with the file's value.
            aoRecord.Fields("百貨店企業コード").Value = _
                                temp(CInt(百貨店パターンファイル.百貨店企業コード))
            aoRecord.Fields("百貨店企業名").Value = _
                                temp(CInt(百貨店パターンファイル.百貨店企業名))
            ' Digit-count fields go through CDec, so a blank or non-numeric value raises an
            ' exception and the import ends as C_例外. Name and version fields are stored as the raw
            ' strings.
            aoRecord.Fields("品別番号桁数").Value = _
                                CDec(temp(CInt(百貨店パターンファイル.品別番号桁数)))
            aoRecord.Fields("品別番号百貨店名").Value = _
                                temp(CInt(百貨店パターンファイル.品別番号百貨店名))
            aoRecord.Fields("販売場所コード桁数").Value = _
                                CDec(temp(CInt(百貨店パターンファイル.販売場所コード桁数)))
            aoRecord.Fields("店出場所コード桁数").Value = _
                                CDec(temp(CInt(百貨店パターンファイル.店出場所コード桁数)))
            '20110629 START 百貨店毎に桁数が変わるので吸収する為
            aoRecord.Fields("百貨店商品コード桁数").Value = _
                                CDec(temp(CInt(百貨店パターンファイル.百貨店商品コード桁数)))
            '201100629 END
            aoRecord.Fields("百貨店商品コード百貨店名").Value = _
                                temp(CInt(百貨店パターンファイル.百貨店商品コード百貨店名))
            aoRecord.Fields("百貨店商品補助コード桁数").Value = _
                                CDec(temp(CInt(百貨店パターンファイル.百貨店商品補助コード桁数)))
            aoRecord.Fields("百貨店商品補助コード百貨店名").Value = _
                                temp(CInt(百貨店パターンファイル.百貨店商品補助コード百貨店名))
            aoRecord.Fields("取引条件コード桁数").Value = _
                                CDec(temp(CInt(百貨店パターンファイル.取引条件コード桁数)))
            aoRecord.Fields("取引条件コード百貨店名").Value = _
                                temp(CInt(百貨店パターンファイル.取引条件コード百貨店名))
            aoRecord.Fields("伝票形式").Value = _
                                temp(CInt(百貨店パターンファイル.伝票形式))
            ' The column names differ from the enum names here: 伝票最大行数 takes 伝票最大行, and 伝票行集約方法
            ' takes 伝票行集約単位.
            aoRecord.Fields("伝票最大行数").Value = _
                                CDec(temp(CInt(百貨店パターンファイル.伝票最大行)))
            aoRecord.Fields("伝票行集約方法").Value = _
                                temp(CInt(百貨店パターンファイル.伝票行集約単位))
            aoRecord.Fields("店別商品マスタ").Value = _
                                temp(CInt(百貨店パターンファイル.店別商品マスタ設定))
            ' The 送信先店舗 fields of the file are stored in the 一括店舗 columns.
            aoRecord.Fields("一括店舗ＧＬＮ").Value = _
                                temp(CInt(百貨店パターンファイル.送信先店舗ＧＬＮ))
            aoRecord.Fields("一括店舗コード").Value = _
                                temp(CInt(百貨店パターンファイル.送信先店舗コード))
            aoRecord.Fields("商品マスタバージョン").Value = _
                                temp(CInt(百貨店パターンファイル.商品マスタ_VER))
            aoRecord.Fields("納品提案バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.納品提案_VER))
            aoRecord.Fields("搬入提案バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.搬入提案_VER))
            aoRecord.Fields("発注バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.発注_VER))
            aoRecord.Fields("搬入依頼バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.搬入依頼_VER))
            aoRecord.Fields("入荷予定_伝票_バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.入荷予定_伝票_VER))
            aoRecord.Fields("搬入予定_伝票_バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.搬入予定_伝票_VER))
            aoRecord.Fields("検品受領_伝票_バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.検品受領_伝票_VER))
            aoRecord.Fields("搬入確認_伝票_バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.搬入確認_伝票_VER))
            aoRecord.Fields("仕入計上バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.仕入計上_VER))
            aoRecord.Fields("支払案内バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.支払案内_VER))
            aoRecord.Fields("ＰＯＳ売上バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.POS売上_レシート単位_VER))
            aoRecord.Fields("店頭在庫バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.店頭在庫_VER))
            aoRecord.Fields("値札発行指示バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.値札発行指示_VER))
            aoRecord.Fields("在庫_需要状況バージョン").Value = _
                                temp(CInt(百貨店パターンファイル.在庫需要状況_VER))
            aoRecord.Fields("パターンファイルバージョン").Value = _
                                temp(CInt(百貨店パターンファイル.パターンファイルバージョン))

            '20110630 新規作成時に取引開始／終了番号を初期化
            If aoRecord.EditMode = ADODB.EditModeEnum.adEditAdd Then
                ' Only new rows get the default range 00001 to 99999; re-importing an existing
                ' company keeps its stored range.
                aoRecord.Fields("納品提案開始番号").Value = "00001"
                aoRecord.Fields("納品提案終了番号").Value = "99999"
            End If
            '20110630 END

            aoRecord.Update()
            ' Closing the recordset lets the same object be reopened for each store line below.
            aoRecord.Close()

            'レコードの最終行に達した場合
            If aoTextFileFieldParser.EndOfData Then
                ' A file containing only the company line is rejected, and the company row just
                ' written is discarded by the rollback in Finally.
                Return C_エラー
            End If

            ' Each remaining line is one store, looked up by the company GLN and store GLN taken
            ' from that line itself. It is inserted if absent, and its code, name and short name
            ' are overwritten in both cases. A line with fewer than five fields raises an index
            ' exception that ends as C_例外.
            While Not aoTextFileFieldParser.EndOfData
                'CSVの次の行を読み取る
                temp = aoTextFileFieldParser.ReadFields()

                aoQueryBuilder = New StringBuilder
                aoQueryBuilder.Append("SELECT * FROM 百貨店情報マスタ ")
                aoQueryBuilder.Append("WHERE  百貨店企業ＧＬＮ   = '" & Replace(temp(CInt(店舗パターンファイル.百貨店企業ＧＬＮ)), "'", "''") & "' AND ")
                aoQueryBuilder.Append("       百貨店店舗ＧＬＮ   = '" & Replace(temp(CInt(店舗パターンファイル.百貨店店舗ＧＬＮ)), "'", "''") & "'")
                asSQL = aoQueryBuilder.ToString

                aoRecord.Open(asSQL, aoConnection, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
                ' Key columns are set only on insert, so an existing row keeps its keys.
                If aoRecord.EOF = True Then
                    aoRecord.AddNew()
                    aoRecord.Fields("百貨店企業ＧＬＮ").Value = _
                        temp(CInt(店舗パターンファイル.百貨店企業ＧＬＮ))
                    aoRecord.Fields("百貨店店舗ＧＬＮ").Value = _
                        temp(CInt(店舗パターンファイル.百貨店店舗ＧＬＮ))
                End If
                aoRecord.Fields("百貨店店舗コード").Value = _
                    temp(CInt(店舗パターンファイル.百貨店店舗コード))
                aoRecord.Fields("百貨店店舗名").Value = _
                    temp(CInt(店舗パターンファイル.百貨店店舗名))
                aoRecord.Fields("百貨店店舗略称名").Value = _
                    temp(CInt(店舗パターンファイル.百貨店店舗略称名))
                aoRecord.Update()
                aoRecord.Close()
            End While

            aoTextFileFieldParser.Close()

            ' Reached only when every line has been written; every earlier Return leaves the
            ' transaction open for the Finally block to undo.
            aoConnection.CommitTrans()
            aoConnection.Close()

        Catch ex As IOException
            ' IOException covers a missing or locked file and read errors. TextFieldParser's
            ' MalformedLineException, such as for an unclosed quote, does not derive from it and
            ' is handled as C_例外.
            Return C_エラー
        Catch ex As Exception
            CsShowExceptionMessage(ex)
            Return C_例外
        Finally
            If aoTextFileFieldParser IsNot Nothing Then aoTextFileFieldParser.Close()
            ' An error, a cancel or an exception after BeginTrans rolls the transaction back and
            ' closes the connection (after CommitTrans it is already closed).
            If aoConnection IsNot Nothing AndAlso aoConnection.State = ADODB.ObjectStateEnum.adStateOpen Then
                aoConnection.RollbackTrans()
                aoConnection.Close()
            End If
        End Try

        ' C_OK is returned only when the Try block runs to its end without an early Return or
        ' exception.
        Return C_OK
    End Function

End Class
