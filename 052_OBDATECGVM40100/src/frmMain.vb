' Imports a CSV file chosen by the user into one of three masters (product, color or size), picked
' with radio buttons on a form. The radio handlers store the choice in MstFlg, the reference
' button puts the chosen path into Lbl_ReferenceFile, and any change to either resets the three
' count labels through Zero_Set. The run button clears the error list and calls Ps_取込ファイル処理, which
' reads MstFlg and hands the path to PurSyohinMstUpdate, PurColorMstUpdate or PurSizeMstUpdate.
' Fs_商品マスタ更新_カタログ型番項目 inserts or updates one row of 商品マスタ_カタログ_型番 from a split CSV line through an
' open ADODB connection.
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

    ''' <summary>
    ''' Selected master kind: 0 until the form loads, then 1, 2 or 3, matching the three fields
    ''' below. Ps_取込ファイル処理 compares against those fields, and 0 falls through to its "select data"
    ''' error.
    ''' </summary>
    Private MstFlg As Decimal = 0
    ''' <summary>
    ''' Codes for the three master kinds, compared against MstFlg. They are declared as ordinary
    ''' fields rather than constants, but no shown code assigns them.
    ''' </summary>
    Private 商品マスタ As Decimal = 1
    Private カラーマスタ As Decimal = 2
    Private サイズマスタ As Decimal = 3

    Private Const C_商品マスタ_カタログ_項目数 As Short = 80
    Private Const C_取引先型番 As Short = 30
    Private Const C_取引先型番補助 As Short = 10
    Private Const C_取引先型番名称 As Short = 15
    Private Const C_グループ As Short = 6
    Private Const C_商品名称 As Short = 50
    Private Const C_商品名称半角カナ As Short = 25
    Private Const C_製造元企業ＧＬＮ As Short = 13
    Private Const C_商品管理区分 As Short = 2
    Private Const C_プロパー_セール区分 As Short = 1
    Private Const C_展開予定開始日 As Short = 8
    Private Const C_展開予定終了日 As Short = 8
    Private Const C_展開年度 As Short = 4
    Private Const C_メーカー希望小売価格_スタイル As Short = 8
    Private Const C_シーズンコード As Short = 2
    Private Const C_メーカーブランド As Short = 6
    Private Const C_商品カテゴリー As Short = 1
    Private Const C_商品標準分類コード As Short = 6
    Private Const C_素材１ As Short = 10
    Private Const C_素材２ As Short = 10
    Private Const C_原産国 As Short = 2
    Private Const C_商品属性_スタイル_００ As Short = 5
    Private Const C_商品属性_スタイル_０１ As Short = 5
    Private Const C_商品属性_スタイル_０２ As Short = 5
    Private Const C_商品属性_スタイル_０３ As Short = 5
    Private Const C_商品属性_スタイル_０４ As Short = 5
    Private Const C_商品属性_スタイル_０５ As Short = 5
    Private Const C_商品属性_スタイル_０６ As Short = 5
    Private Const C_商品属性_スタイル_０７ As Short = 5
    Private Const C_商品属性_スタイル_０８ As Short = 5
    Private Const C_商品属性_スタイル_０９ As Short = 5
    Private Const C_商品属性_スタイル_１０ As Short = 5
    Private Const C_商品属性_スタイル_１１ As Short = 5
    Private Const C_商品属性_スタイル_１２ As Short = 5
    Private Const C_商品属性_スタイル_１３ As Short = 5
    Private Const C_商品属性_スタイル_１４ As Short = 5
    Private Const C_商品属性_スタイル_１５ As Short = 5
    Private Const C_商品属性_スタイル_１６ As Short = 5
    Private Const C_商品属性_スタイル_１７ As Short = 5
    Private Const C_商品属性_スタイル_１８ As Short = 5
    Private Const C_商品属性_スタイル_１９ As Short = 5
    Private Const C_税区分 As Short = 1
    Private Const C_税率 As Short = 4
    Private Const C_有効日 As Short = 8
    Private Const C_削除予定日 As Short = 8
    Private Const C_発注単位入数 As Short = 4
    Private Const C_発注単位数 As Short = 6
    Private Const C_最小発注単位 As Short = 4
    Private Const C_納入形態 As Short = 2
    Private Const C_商品コードチェックフラグ As Short = 1
    Private Const C_商品コード_ＧＴＩＮ As Short = 13
    Private Const C_レシート商品名 As Short = 20
    Private Const C_レシート商品名半角カナ As Short = 15
    Private Const C_商品単品名称 As Short = 50
    Private Const C_商品単品名称半角カナ As Short = 50
    Private Const C_Tメーカーカラーコード As Short = 10
    Private Const C_T細分類コード As Short = 2
    Private Const C_Tメーカーサイズコード As Short = 10
    Private Const C_小売指示売単価 As Short = 8
    Private Const C_メーカー希望小売価格_ＧＴＩＮ As Short = 8
    Private Const C_ＧＴＩＮ原価 As Short = 11
    Private Const C_商品属性_単品_００ As Short = 5
    Private Const C_商品属性_単品_０１ As Short = 5
    Private Const C_商品属性_単品_０２ As Short = 5
    Private Const C_商品属性_単品_０３ As Short = 5
    Private Const C_商品属性_単品_０４ As Short = 5
    Private Const C_商品属性_単品_０５ As Short = 5
    Private Const C_商品属性_単品_０６ As Short = 5
    Private Const C_商品属性_単品_０７ As Short = 5
    Private Const C_商品属性_単品_０８ As Short = 5
    Private Const C_商品属性_単品_０９ As Short = 5
    Private Const C_商品属性_単品_１０ As Short = 5
    Private Const C_商品属性_単品_１１ As Short = 5
    Private Const C_商品属性_単品_１２ As Short = 5
    Private Const C_商品属性_単品_１３ As Short = 5
    Private Const C_商品属性_単品_１４ As Short = 5
    Private Const C_商品属性_単品_１５ As Short = 5
    Private Const C_商品属性_単品_１６ As Short = 5
    Private Const C_商品属性_単品_１７ As Short = 5
    Private Const C_商品属性_単品_１８ As Short = 5
    Private Const C_商品属性_単品_１９ As Short = 5
    ''' <summary>
    ''' Tax-category value that Fs_商品マスタ更新_カタログ型番項目 compares with CSV column 40 to decide which of
    ''' the two price columns receives column 12.
    ''' </summary>
    Private Const S_税込 As Short = 2
    Private Const C_カラーマスタ項目数 As Short = 4
    Private Const C_メーカーカラーコード As Short = 10
    Private Const C_標準サイズコード As Short = 2
    Private Const C_カラー名称 As Short = 20
    Private Const C_カラー名称半角カナ As Short = 20
    Private Const C_サイズマスタ項目数 As Short = 5
    Private Const C_細分類コード As Short = 2
    Private Const C_メーカーサイズコード As Short = 10
    Private Const C_共通サイズコード As Short = 9
    Private Const C_サイズ名称 As Short = 30
    Private Const C_サイズ名称半角カナ As Short = 30

    Private Const 商品区分_商品管理区分 As Short = 0
    Private Const 商品区分_プロパー_セール区分 As Short = 0
    Private Const 商品区分_シーズンコード As Short = 0
    Private Const 商品区分_商品カテゴリー As Short = 0
    Private Const 商品区分_商品標準分類コード As Short = 0
    Private Const 商品区分_素材１ As Short = 0
    Private Const 商品区分_素材２ As Short = 0
    Private Const 商品区分_原産国 As Short = 0
    Private Const 商品区分_税区分 As Short = 0
    Private Const 商品区分_納入形態 As Short = 0

    Private Const 商品番号_商品管理区分 As Short = 31
    Private Const 商品番号_プロパー_セール区分 As Short = 7
    Private Const 商品番号_シーズンコード As Short = 6
    Private Const 商品番号_商品カテゴリー As Short = 17
    Private Const 商品番号_商品標準分類コード As Short = 18
    Private Const 商品番号_素材１ As Short = 20
    Private Const 商品番号_素材２ As Short = 21
    Private Const 商品番号_原産国 As Short = 14
    Private Const 商品番号_税区分 As Short = 19
    Private Const 商品番号_納入形態 As Short = 27

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rBtn_Itemmst As System.Windows.Forms.RadioButton
    Friend WithEvents rBtn_Colormst As System.Windows.Forms.RadioButton
    Friend WithEvents rBtn_Sizemst As System.Windows.Forms.RadioButton
    Friend WithEvents RmstGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Rmst As System.Windows.Forms.Label
    Friend WithEvents Btn_Taking As System.Windows.Forms.Button
    Friend WithEvents Btn_Reference As System.Windows.Forms.Button
    Friend WithEvents Lbl_ErrCount As System.Windows.Forms.Label
    Friend WithEvents Lbl_OkCount As System.Windows.Forms.Label
    Friend WithEvents Lbl_OkCount_Value As System.Windows.Forms.Label
    Friend WithEvents Lbl_Input As System.Windows.Forms.Label
    Friend WithEvents Lbl_Input_Value As System.Windows.Forms.Label
    Friend WithEvents Lbl_ErrCount_Value As System.Windows.Forms.Label
    Friend WithEvents Lbx_ErrBox As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ReferenceFile As System.Windows.Forms.Label

    Public Sub New()
        ' この呼び出しは， Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        '2014/02/03 タイトル設定 Add Start
        Me.setTitle("各種マスタ取込")
        '2014/02/03 タイトル設定 Add End

    End Sub

#Region "画面起動"
    Private Sub frmMstTorikomi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'デフォルト設定
        rBtn_Itemmst.Checked = True
        ' Set directly because CheckedChanged fires only when Checked actually changes. If the
        ' button is already checked, the handler does not run. The value 1 matches 商品マスタ.
        MstFlg = 1


    End Sub
#End Region

#Region "フォームイベント"


    ''' <summary>
    ''' Fires whenever Checked changes, in either direction, and does not test Checked before
    ''' setting the flag. The counts are reset so totals from an earlier run are not shown against a
    ''' different master.
    ''' </summary>
    Private Sub rBtn_Itemmst_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rBtn_Itemmst.CheckedChanged
        MstFlg = 商品マスタ
        Call Zero_Set()

    End Sub

    Private Sub rBtn_Colormst_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rBtn_Colormst.CheckedChanged
        MstFlg = カラーマスタ
        Call Zero_Set()

    End Sub

    Private Sub rBtn_Sizemst_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rBtn_Sizemst.CheckedChanged
        MstFlg = サイズマスタ
        Call Zero_Set()

    End Sub
#End Region

#Region "参照ボタン押下時"
    ''' <summary>
    ''' Writes the button log and shows a single-selection CSV file dialog. Cancelling leaves the
    ''' previously chosen path in place.
    ''' </summary>
    Private Sub Btn_Reference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reference.Click

        'ボタン処理のログを書き出し
        WriteBtnPushLog(sender, False)

        Dim dialog As New System.Windows.Forms.OpenFileDialog()

        'ファイルダイアログの設置
        dialog.Filter = "CSV ファイル|*.csv"
        dialog.FilterIndex = 1
        dialog.RestoreDirectory = True
        dialog.Multiselect = False
        dialog.AddExtension = True

        'ダイアログを表示する
        If (dialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            ' Changing the label text raises Txt_ReferenceFile_TextChanged, which resets the
            ' counts for the new file.
            Lbl_ReferenceFile.Text = dialog.FileName

        End If

        dialog.Dispose()

    End Sub
#End Region

#Region "実行ボタン押下時"
    ''' <summary>
    ''' The error list is cleared before each run so it shows only this run's errors. The Catch here
    ''' resets the counts and shows exceptions that escape Ps_取込ファイル処理.
    ''' </summary>
    Private Sub Btn_Taking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Taking.Click
        Try
            'ボタン処理のログを書き出し
            WriteBtnPushLog(sender, False)

            'エラーリストボックスのクリア
            Lbx_ErrBox.Items.Clear()

            Call Ps_取込ファイル処理()

        Catch ex As Exception
            'カウントのゼロクリア
            Call Zero_Set()

            Call Me.CsShowExceptionMessage(ex)
        End Try

    End Sub
#End Region

#Region "取込ファイル処理"
    ''' <summary>
    ''' Checks that a file has been chosen, then sends its path to the loader for the master
    ''' currently selected in MstFlg.
    ''' </summary>
    Private Sub Ps_取込ファイル処理()

        ' Despite its name, this holds a copy of MstFlg used for the dispatch, not a line count.
        Dim GyoCnt As Decimal = 0
        Dim ReadFilePath As String = String.Empty ' 処理対象ファイル情報

        Try

            ' In Visual Basic, comparing a String with Nothing treats Nothing as an empty string,
            ' so this is true when no file has been chosen yet.
            If Lbl_ReferenceFile.Text = Nothing Then
                Call Me.CsShowErrMessage("rE1045：対象のデータを選択してください。", String.Empty)
                Exit Sub
            End If

            ReadFilePath = Lbl_ReferenceFile.Text
            GyoCnt = MstFlg
            ' Status text shown in the OK-count label while the selected loader runs.
            Lbl_OkCount_Value.Text = "取込チェック中"

            If GyoCnt = 商品マスタ Then
                Call PurSyohinMstUpdate(ReadFilePath)
            ElseIf GyoCnt = カラーマスタ Then
                Call PurColorMstUpdate(ReadFilePath)
            ElseIf GyoCnt = サイズマスタ Then
                Call PurSizeMstUpdate(ReadFilePath)
            Else
                Call Me.CsShowErrMessage("rE1045：対象のデータを選択してください。", String.Empty)
                Exit Sub
            End If

        Catch ex As Exception
            ' Loader exceptions stop here. Counts are reset, the message is shown, and the Catch in
            ' Btn_Taking_Click is not reached.
            Call Zero_Set()
            Call Me.CsShowExceptionMessage(ex)
        End Try

    End Sub
#End Region

#Region "ファイル選択後処理"
    Private Sub Txt_ReferenceFile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_ReferenceFile.TextChanged

        'カウントのゼロクリア
        Call Zero_Set()

    End Sub
#End Region

    ''' <summary>
    ''' Puts "0件" into the OK, error and input count labels. It runs when the master changes, when
    ''' the file changes, and when an exception is caught.
    ''' </summary>
    Private Sub Zero_Set()
        Lbl_OkCount_Value.Text = "0件"
        Lbl_ErrCount_Value.Text = "0件"
        Lbl_Input_Value.Text = "0件"
    End Sub

#Region "商品マスタ更新（カタログ型番項目）"
    ''' <summary>
    ''' Inserts or updates the 商品マスタ_カタログ_型番 record keyed by column 0 of row, copying columns 1
    ''' through 47 into it. row must have at least 48 elements. Empty category, proper/sale, date
    ''' and order-unit columns get defaults, and the company master supplies the default category.
    ''' The caller owns CN, and the recordsets are closed in Finally.
    ''' </summary>
    Private Shared Sub Fs_商品マスタ更新_カタログ型番項目(ByVal CN As ADODB.Connection, ByVal row As String())

        Dim sql As New StringBuilder()
        Dim strSQL As String = String.Empty
        Dim rs As New ADODB.Recordset
        Dim sqlKigyo As New StringBuilder()
        Dim strSQLKigyo As String = String.Empty
        Dim rsKigyo As New ADODB.Recordset

        '商品マスタ_カタログ_型番の取得
        sql = New StringBuilder()
        sql.Append("SELECT * FROM 商品マスタ_カタログ_型番 ")
        ' Single quotes in the key are doubled so they stay inside the SQL literal; for example
        ' AB'1 becomes 'AB''1'.
        sql.Append("WHERE  取引先型番 = '" & Replace(row(0), "'", "''") & "'")
        strSQL = sql.ToString()
        ' Opened with a dynamic cursor and pessimistic locking so the row can be edited or added.
        ' This Open is outside the Try, so if it fails there is nothing to clean up.
        rs.Open(strSQL, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        Try

        '企業情報マスタの取得
        sqlKigyo = New StringBuilder()
        sqlKigyo.Append("SELECT * FROM 企業情報マスタ ")
        strSQLKigyo = sqlKigyo.ToString()
        ' Only the current row is read, and only its 商品カテゴリー, at the fallback below. If the table
        ' is empty, reading a field at EOF raises an ADO error, which reaches the Finally.
        rsKigyo.Open(strSQLKigyo, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        ' No matching key means a new record. The key and 初回作成日 are set only on insert, so an
        ' existing record keeps its creation timestamp.
        If rs.EOF Then
            rs.AddNew()
            rs.Fields("取引先型番").Value = row(0)
            rs.Fields("初回作成日").Value = DateTime.Now
        End If

        rs.Fields("取引先型番補助").Value = row(1)
        rs.Fields("取引先型番名称").Value = row(2)
        ' Left-pads the group code with zeros to six characters, e.g. "12" gives "0000" & "12" =
        ' "000012", and an empty value gives "000000". More than six characters makes the
        ' Substring length negative and throws ArgumentOutOfRangeException.
        rs.Fields("グループ").Value = "000000".Substring(0, 6 - row(3).Count()) & row(3)
        rs.Fields("商品名称").Value = row(4)
        rs.Fields("商品名称半角カナ").Value = row(5)
        rs.Fields("製造元企業ＧＬＮ").Value = row(6)
        rs.Fields("商品管理区分").Value = row(7)

        ' An empty proper/sale column is stored as "0".
        If Not String.IsNullOrEmpty(row(8)) Then
            rs.Fields("プロパー_セール区分").Value = row(8)
        Else
            rs.Fields("プロパー_セール区分").Value = "0"
        End If

        ' When CfCH_CheckNarrowNum accepts the value and C_ChangeDateTimeChar rejects it, the
        ' value is split at positions 4 and 6 into slash-separated parts, which needs at least
        ' eight characters. Otherwise it is stored unchanged. And evaluates both helpers every
        ' time.
        If OBDATEC.FW.CommonProc.clsCommonUtil.CfCH_CheckNarrowNum(row(9)) And Not OBDATEC.FW.CommonProc.clsCommonUtil.C_ChangeDateTimeChar(row(9)) Then
            rs.Fields("展開予定開始日").Value = row(9).Substring(0, 4) & "/" & row(9).Substring(4, 2) & "/" & row(9).Substring(6, 2)
        Else
            rs.Fields("展開予定開始日").Value = row(9)
        End If

        If OBDATEC.FW.CommonProc.clsCommonUtil.CfCH_CheckNarrowNum(row(10)) And Not OBDATEC.FW.CommonProc.clsCommonUtil.C_ChangeDateTimeChar(row(10)) Then
            rs.Fields("展開予定終了日").Value = row(10).Substring(0, 4).ToString() & "/" & row(10).Substring(4, 2).ToString() & "/" & row(10).Substring(6, 2).ToString()
        Else
            rs.Fields("展開予定終了日").Value = row(10)
        End If

        rs.Fields("展開年度").Value = row(11)

        ' CDbl throws on an empty or non-numeric column 40. Only when it equals S_税込 does the
        ' price go into the tax-included column; every other value stores it as tax-excluded. The
        ' opposite column is cleared in both cases.
        If CDbl(row(40)) = S_税込 Then
            rs.Fields("メーカー希望小売価格税込_スタイル").Value = row(12)
            rs.Fields("メーカー希望小売価格税抜_スタイル").Value = Nothing
        Else
            rs.Fields("メーカー希望小売価格税込_スタイル").Value = Nothing
            rs.Fields("メーカー希望小売価格税抜_スタイル").Value = row(12)
        End If

        rs.Fields("シーズンコード").Value = row(13)
        rs.Fields("メーカーブランド").Value = row(14)

        If Not String.IsNullOrEmpty(row(15)) Then
            rs.Fields("商品カテゴリー").Value = row(15)
        Else
            ' An empty category column falls back to the company master's category.
            rs.Fields("商品カテゴリー").Value = rsKigyo.Fields("商品カテゴリー").Value
        End If

        rs.Fields("商品標準分類コード").Value = row(16)
        rs.Fields("素材１").Value = row(17)
        rs.Fields("素材２").Value = row(18)
        rs.Fields("原産国").Value = row(19)
        rs.Fields("商品属性_スタイル_００").Value = row(20)
        rs.Fields("商品属性_スタイル_０１").Value = row(21)
        rs.Fields("商品属性_スタイル_０２").Value = row(22)
        rs.Fields("商品属性_スタイル_０３").Value = row(23)
        rs.Fields("商品属性_スタイル_０４").Value = row(24)
        rs.Fields("商品属性_スタイル_０５").Value = row(25)
        rs.Fields("商品属性_スタイル_０６").Value = row(26)
        rs.Fields("商品属性_スタイル_０７").Value = row(27)
        rs.Fields("商品属性_スタイル_０８").Value = row(28)
        rs.Fields("商品属性_スタイル_０９").Value = row(29)
        rs.Fields("商品属性_スタイル_１０").Value = row(30)
        rs.Fields("商品属性_スタイル_１１").Value = row(31)
        rs.Fields("商品属性_スタイル_１２").Value = row(32)
        rs.Fields("商品属性_スタイル_１３").Value = row(33)
        rs.Fields("商品属性_スタイル_１４").Value = row(34)
        rs.Fields("商品属性_スタイル_１５").Value = row(35)
        rs.Fields("商品属性_スタイル_１６").Value = row(36)
        rs.Fields("商品属性_スタイル_１７").Value = row(37)
        rs.Fields("商品属性_スタイル_１８").Value = row(38)
        rs.Fields("商品属性_スタイル_１９").Value = row(39)
        rs.Fields("税区分").Value = row(40)
        rs.Fields("税率").Value = row(41)

        ' Unlike the launch dates, a value that matches neither branch leaves 有効日 untouched. An
        ' existing record then keeps its stored value.
        If OBDATEC.FW.CommonProc.clsCommonUtil.CfCH_CheckNarrowNum(row(42)) And Not OBDATEC.FW.CommonProc.clsCommonUtil.C_ChangeDateTimeChar(row(42)) Then
            rs.Fields("有効日").Value = row(42).Substring(0, 4) & "/" & row(42).Substring(4, 2) & "/" & row(42).Substring(6, 2)
        ElseIf OBDATEC.FW.CommonProc.clsCommonUtil.C_ChangeDateTimeChar(row(42)) Then
            rs.Fields("有効日").Value = row(42)
        End If

        If Not String.IsNullOrEmpty(row(43)) Then
            If OBDATEC.FW.CommonProc.clsCommonUtil.CfCH_CheckNarrowNum(row(43)) And Not OBDATEC.FW.CommonProc.clsCommonUtil.C_ChangeDateTimeChar(row(43)) Then
                rs.Fields("削除予定日").Value = row(43).Substring(0, 4) & "/" & row(43).Substring(4, 2) & "/" & row(43).Substring(6, 2)
            ElseIf OBDATEC.FW.CommonProc.clsCommonUtil.C_ChangeDateTimeChar(row(43)) Then
                rs.Fields("削除予定日").Value = row(43)
            End If
        Else
            ' An empty deletion date is stored as the far-future value written here.
            rs.Fields("削除予定日").Value = "9999/12/31"
        End If

        ' An empty value or zero is stored as 1; any other value is stored as the original string,
        ' so "05" stays "05". Integer.Parse throws on non-numeric text. The two columns after this
        ' follow the same rule.
        If Not String.IsNullOrEmpty(row(44)) Then
            If Integer.Parse(row(44)) = 0 Then
                rs.Fields("発注単位入数").Value = 1
            Else
                rs.Fields("発注単位入数").Value = row(44)
            End If
        Else
            rs.Fields("発注単位入数").Value = 1
        End If

        If Not String.IsNullOrEmpty(row(45)) Then
            If Integer.Parse(row(45)) = 0 Then
                rs.Fields("発注単位数").Value = 1
            Else
                rs.Fields("発注単位数").Value = row(45)
            End If
        Else
            rs.Fields("発注単位数").Value = 1
        End If

        If Not String.IsNullOrEmpty(row(46)) Then
            If Integer.Parse(row(46)) = 0 Then
                rs.Fields("最小発注単位").Value = 1
            Else
                rs.Fields("最小発注単位").Value = row(46)
            End If
        Else
            rs.Fields("最小発注単位").Value = 1
        End If

        rs.Fields("納入形態").Value = row(47)
        rs.Fields("最終更新日").Value = DateTime.Now

        ' Writes the new or changed record. The Close afterwards leaves the recordset closed, so
        ' the Finally skips it on success.
        rs.Update()
        rs.Close()
        Finally
            ' Reached with rs still open only when an exception occurred after the Open. Pending
            ' AddNew or field changes are cancelled before closing, so a partly filled record is
            ' not saved.
            If rs.State = ADODB.ObjectStateEnum.adStateOpen Then
                If rs.EditMode <> ADODB.EditModeEnum.adEditNone Then rs.CancelUpdate()
                rs.Close()
            End If
            ' The company recordset is not closed on the normal path, so it is closed here on both
            ' success and failure.
            If rsKigyo.State = ADODB.ObjectStateEnum.adStateOpen Then rsKigyo.Close()
        End Try

    End Sub
#End Region

End Class
