'***********************************************************************
' プロジェクト名 : OBDATEC.GV.M20110_M20110JAN更新
' 処理機能名     : 店別JANオプション設定（frmTenbetuJANOp.vb）
' 内容           : 店別JANオプションの設定を行う
'***********************************************************************
Imports OBDATEC.FW.Util
Imports OBDATEC.FW.CommonProc
''' <summary>
''' A modal dialog for viewing and editing one product's per-store JAN option rows, taken from and
''' returned to the shared clsMainModel. The caller must set Model and the Selected* properties
''' before the form loads, because Load shows them in the header labels and binds moModel.TenbetuJAN
''' to the grid. While the user edits, CellValueChanged marks each changed row as edited and
''' RowValidating blocks leaving a row whose binding reports an error. The confirm button writes the
''' bound table back into the model and sets IsOk to True. Closing sets IsOk to False.
''' </summary>
Public Class frmTenbetuJANOp
    Inherits OBDATEC.FW.frmBase.frmDialogBase
#Region "***プロパティ定義エリア"

    ''' <summary>
    ''' Modelオブジェクトのプロパティを定義します。
    ''' </summary>  
    Private moModel As clsMainModel = Nothing

    Public Property Model() As clsMainModel
        Get
            Return moModel
        End Get
        Set(ByVal value As clsMainModel)
            moModel = value
        End Set
    End Property

    ''' <summary>
    ''' 選択型番
    ''' </summary> 
    Private mSelectedKataban As String = String.Empty
    Public Property SelectedKataban() As String
        Get
            Return mSelectedKataban
        End Get
        Set(ByVal value As String)
            mSelectedKataban = value
        End Set
    End Property
    ''' <summary>
    ''' 選択JANコード
    ''' </summary>
    Private mSelectedJAN As String = String.Empty
    Public Property SelectedJAN() As String
        Get
            Return mSelectedJAN
        End Get
        Set(ByVal value As String)
            mSelectedJAN = value
        End Set
    End Property
    ''' <summary>
    ''' 選択レシート品名
    ''' </summary> 
    Private mSelectedReciptN As String = String.Empty
    Public Property SelectedReciptN() As String
        Get
            Return mSelectedReciptN
        End Get
        Set(ByVal value As String)
            mSelectedReciptN = value
        End Set
    End Property
    ''' <summary>
    ''' 選択色
    ''' </summary> 
    Private mSelectedColor As String = String.Empty
    Public Property SelectedColor() As String
        Get
            Return mSelectedColor
        End Get
        Set(ByVal value As String)
            mSelectedColor = value
        End Set
    End Property
    ''' <summary>
    ''' 選択サイズ
    ''' </summary> 
    Private mSelectedSize As String = String.Empty
    Public Property SelectedSize() As String
        Get
            Return mSelectedSize
        End Get
        Set(ByVal value As String)
            mSelectedSize = value
        End Set
    End Property

    ''' <summary>
    ''' データビュー
    ''' </summary>  
    Private moView As DataView = Nothing
    ''' <summary>
    ''' データソースをバッファするデータテーブル
    ''' </summary>
    Private mdsBufSource As New dsSyohinMstDao.店別JANオプションDataTable

    ''' <summary>
    ''' OKボタンが押されたかの結果を取得します。
    ''' </summary>
    Dim mbIsOK As Boolean = False
    ''' <summary>
    ''' The caller reads this after the dialog closes. It is True only when the confirm button
    ''' finished without an exception.
    ''' </summary>
    Public ReadOnly Property IsOk() As Boolean
        Get
            Return mbIsOK
        End Get
    End Property
#End Region

#Region "***メソッド定義エリア"

    ''' <summary>
    ''' Modelのデータをビューに反映します。
    ''' </summary>
    Public Sub PsViewModelData()


        Dim TCL As GrapeCity.Win.MultiRow.Template = Nothing
        Me.Lbl_KatabanDisp.Text = mSelectedKataban
        ' moModel is read here without a check, so Model must be assigned before Load runs.
        Me.Lbl_KouriDisp.Text = moModel.DepartCd_disp & " " & moModel.DepartN
        Me.Lbl_JANDisp.Text = mSelectedJAN
        Me.Lbl_ReciptNDisp.Text = mSelectedReciptN
        Me.Lbl_ColorDisp.Text = mSelectedColor
        Me.Lbl_SizeDisp.Text = mSelectedSize

        ' The grid is bound, and its combo and style set up, only when the model's table has rows.
        ' An empty table leaves the grid with no data source, so PfSetData later copies nothing
        ' back.
        If Me.moModel.TenbetuJAN.Rows.Count <> 0 Then
            Me.Tbl_TenbetuJAN.DataSource = moModel.TenbetuJAN
            ''発注区分のリスト内容を設定
            If Not moModel.TenbetuJAN Is Nothing Then
                ' The template is read, its ordering-category combo cell initialised, and then
                ' assigned back so the grid uses the initialised template.
                TCL = Me.Tbl_TenbetuJAN.Template
                CType(TCL.Row.Cells("Tcl_Cmb_HatyuKbn"), UserControll.Tcl_Cmb_HatyuKbn).Init()
                Me.Tbl_TenbetuJAN.Template = TCL
            End If
            clsMultirowUtil.CsChangeStyle(Me.Tbl_TenbetuJAN)
        End If


    End Sub

    ''' <summary>
    ''' データビューに設定している確定可能な内容をModelに設定します。
    ''' </summary>
    Protected Sub PfSetData()
        Dim dt As New dsSyohinMstDao.プロファイル情報DataTable

        ''店別JANオプション設定
        If Me.Tbl_TenbetuJAN.DataSource IsNot Nothing Then
            ' The grid's data source is the model's own table object, so edits made in the grid
            ' are already in that table. This assignment puts it back into the model as it is.
            moModel.TenbetuJAN = DirectCast(Me.Tbl_TenbetuJAN.DataSource, dsSyohinMstDao.店別JANオプションDataTable)
        End If

    End Sub

#End Region

#Region "*** [イベント定義] メインフォームロードイベント処理 ****************************"

    ''' <summary>
    ''' メインフォームロードイベント(Form.Load)
    ''' </summary>
    Private Sub frmTenbetuJANOp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'フォームタイトルの設定を行う
            setTitle("店別ＪＡＮオプション")

            PsViewModelData()
            ' IsOk is reset to False on each load so that an earlier confirmation is not reported
            ' if the form is shown again.
            Me.mbIsOK = False

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region
#Region "***共通ボタンイベント処理"
    ''' <summary>
    ''' 閉じるボタン押下イベント(Btn_Close.Click)
    ''' </summary>
    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        Call WriteBtnPushLog(sender, False)

        ' Unbinding here detaches the grid from the model's table without copying anything back.
        Me.Tbl_TenbetuJAN.DataSource = Nothing
        Me.mbIsOK = False

    End Sub
    ''' <summary>
    ''' 確定ボタン押下イベント
    ''' </summary>
    Private Sub Btn_Decision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Decision.Click
        Try

            Call WriteBtnPushLog(sender, False)
            ''画面入力の内容をModelに設定
            PfSetData()
            Me.Tbl_TenbetuJAN.DataSource = Nothing
            Me.mbIsOK = True

            Me.Close()
        Catch ex As Exception
            CsShowExceptionMessage(ex)  '例外機能
        End Try
    End Sub

#End Region

#Region "*** [イベント定義] マルチロー定義一覧検索セル編集完了イベント ******************"

    ''' <summary>
    ''' マルチロー定義一覧検索セル編集完了イベント(Cell.ValueChanged)
    ''' </summary>
    Private Sub Tbl_TenbetuJAN_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) _
                                                            Handles Tbl_TenbetuJAN.CellValueChanged

        Dim dr As dsSyohinMstDao.店別JANオプションRow = Nothing

        ' e.RowIndex is mapped to its bound data row. A blank new row gives Nothing and is
        ' ignored.
        dr = PfGetBindRow(Me.Tbl_TenbetuJAN.Rows.Item(e.RowIndex))

        If Not dr Is Nothing Then
            ' Only unedited rows change to edited. Rows already marked edited or deleted keep
            ' their state, so the style refresh runs only on the first change to a row.
            If dr.入力状態区分 = emInputKbn.編集無 Then

                dr.入力状態区分 = emInputKbn.編集有

                clsMultirowUtil.CsChangeStyle(Me.Tbl_TenbetuJAN)
            End If

        End If


    End Sub

    ''' <summary>
    ''' 対象行にバインドされているデータ行を取得します。
    ''' </summary>
    ''' <param name="poGcRow">対象行</param>
    ''' <returns>バインドデータ行</returns>
    Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As dsSyohinMstDao.店別JANオプションRow
        ' Returns Nothing when there is no grid row or no bound item, as on the blank new-row
        ' line. Otherwise it unwraps the DataRowView to the typed table row.
        If poGcRow Is Nothing Then Return Nothing

        ''空白行の場合
        If poGcRow.DataBoundItem Is Nothing Then
            Return Nothing
        Else
            Return CType(CType(poGcRow.DataBoundItem, System.Data.DataRowView).Row, dsSyohinMstDao.店別JANオプションRow)
        End If
    End Function

#End Region

#Region "*** [イベント定義] マルチロー定義一覧検索セル入力検証イベント **********************"

    ''' <summary>
    ''' マルチロー定義一覧検索セル入力検証イベント(Row.Validating)
    ''' </summary>
    Private Sub Tbl_TenbetuJAN_RowValidating(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellCancelEventArgs) _
                                                            Handles Tbl_TenbetuJAN.RowValidating

        Try

            Dim dr As dsSyohinMstDao.店別JANオプションRow = Nothing
            Dim message As String = String.Empty

            dr = PfGetBindRow(Me.Tbl_TenbetuJAN.Rows.Item(e.RowIndex))

            ' Unbound rows, rows with no input state, and rows marked deleted skip the
            ' binding-error check and always pass validation.
            If dr Is Nothing Then Exit Sub
            If dr.Is入力状態区分Null Then Exit Sub

            If dr.入力状態区分 = emInputKbn.削除 Then Exit Sub

            '対象行のデータバインドソースエラーをトラップ
            message = clsMultirowUtil.CheckErrBindingSource(Me.Tbl_TenbetuJAN.Rows.Item(e.RowIndex))

            ' A non-empty message means the row's binding source holds an error. Cancelling keeps
            ' the user on that row until it is fixed.
            If Not String.IsNullOrEmpty(message) Then
                CsShowErrMessage(message, String.Empty)
                e.Cancel = True
            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)   ''例外発生

        End Try

    End Sub

#End Region

End Class
